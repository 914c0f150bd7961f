<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOP))
        Me.TimStart = New System.Windows.Forms.Timer(Me.components)
        Me.TimVyp = New System.Windows.Forms.Timer(Me.components)
        Me.lblX23 = New System.Windows.Forms.Label()
        Me.lblX22 = New System.Windows.Forms.Label()
        Me.lblW23 = New System.Windows.Forms.Label()
        Me.lblY23 = New System.Windows.Forms.Label()
        Me.lblZ22 = New System.Windows.Forms.Label()
        Me.lblW22 = New System.Windows.Forms.Label()
        Me.lblZ21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblR2 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblAlfa2 = New System.Windows.Forms.Label()
        Me.txtZ23 = New System.Windows.Forms.TextBox()
        Me.txtY22 = New System.Windows.Forms.TextBox()
        Me.txtX21 = New System.Windows.Forms.TextBox()
        Me.lblW21 = New System.Windows.Forms.Label()
        Me.lblY21 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtH12 = New System.Windows.Forms.TextBox()
        Me.cmbTrida2 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TimStart
        '
        Me.TimStart.Enabled = True
        Me.TimStart.Interval = 1000
        '
        'TimVyp
        '
        Me.TimVyp.Enabled = True
        Me.TimVyp.Interval = 500
        '
        'lblX23
        '
        Me.lblX23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblX23.Location = New System.Drawing.Point(386, 474)
        Me.lblX23.Name = "lblX23"
        Me.lblX23.Size = New System.Drawing.Size(65, 26)
        Me.lblX23.TabIndex = 127
        Me.lblX23.Text = "-"
        Me.lblX23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblX22
        '
        Me.lblX22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblX22.Location = New System.Drawing.Point(386, 441)
        Me.lblX22.Name = "lblX22"
        Me.lblX22.Size = New System.Drawing.Size(65, 26)
        Me.lblX22.TabIndex = 126
        Me.lblX22.Text = "-"
        Me.lblX22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW23
        '
        Me.lblW23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblW23.Location = New System.Drawing.Point(609, 474)
        Me.lblW23.Name = "lblW23"
        Me.lblW23.Size = New System.Drawing.Size(65, 26)
        Me.lblW23.TabIndex = 125
        Me.lblW23.Text = "-"
        Me.lblW23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblY23
        '
        Me.lblY23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblY23.Location = New System.Drawing.Point(460, 474)
        Me.lblY23.Name = "lblY23"
        Me.lblY23.Size = New System.Drawing.Size(65, 26)
        Me.lblY23.TabIndex = 124
        Me.lblY23.Text = "-"
        Me.lblY23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZ22
        '
        Me.lblZ22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZ22.Location = New System.Drawing.Point(533, 441)
        Me.lblZ22.Name = "lblZ22"
        Me.lblZ22.Size = New System.Drawing.Size(65, 26)
        Me.lblZ22.TabIndex = 123
        Me.lblZ22.Text = "-"
        Me.lblZ22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW22
        '
        Me.lblW22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblW22.Location = New System.Drawing.Point(609, 441)
        Me.lblW22.Name = "lblW22"
        Me.lblW22.Size = New System.Drawing.Size(65, 26)
        Me.lblW22.TabIndex = 122
        Me.lblW22.Text = "-"
        Me.lblW22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZ21
        '
        Me.lblZ21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZ21.Location = New System.Drawing.Point(533, 408)
        Me.lblZ21.Name = "lblZ21"
        Me.lblZ21.Size = New System.Drawing.Size(65, 26)
        Me.lblZ21.TabIndex = 121
        Me.lblZ21.Text = "-"
        Me.lblZ21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(61, 477)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 20)
        Me.Label23.TabIndex = 120
        Me.Label23.Text = "r ="
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(182, 478)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 20)
        Me.Label24.TabIndex = 119
        Me.Label24.Text = "m"
        '
        'lblR2
        '
        Me.lblR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblR2.Location = New System.Drawing.Point(96, 479)
        Me.lblR2.Name = "lblR2"
        Me.lblR2.Size = New System.Drawing.Size(80, 25)
        Me.lblR2.TabIndex = 118
        Me.lblR2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(37, 445)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 20)
        Me.Label16.TabIndex = 117
        Me.Label16.Text = "alfa ="
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(182, 444)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(15, 20)
        Me.Label21.TabIndex = 116
        Me.Label21.Text = "°"
        '
        'lblAlfa2
        '
        Me.lblAlfa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblAlfa2.Location = New System.Drawing.Point(96, 444)
        Me.lblAlfa2.Name = "lblAlfa2"
        Me.lblAlfa2.Size = New System.Drawing.Size(80, 25)
        Me.lblAlfa2.TabIndex = 115
        Me.lblAlfa2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtZ23
        '
        Me.txtZ23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ23.Location = New System.Drawing.Point(534, 474)
        Me.txtZ23.Name = "txtZ23"
        Me.txtZ23.Size = New System.Drawing.Size(65, 26)
        Me.txtZ23.TabIndex = 114
        Me.txtZ23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtY22
        '
        Me.txtY22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtY22.Location = New System.Drawing.Point(459, 441)
        Me.txtY22.Name = "txtY22"
        Me.txtY22.Size = New System.Drawing.Size(65, 26)
        Me.txtY22.TabIndex = 113
        Me.txtY22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtX21
        '
        Me.txtX21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtX21.Location = New System.Drawing.Point(385, 407)
        Me.txtX21.Name = "txtX21"
        Me.txtX21.Size = New System.Drawing.Size(65, 26)
        Me.txtX21.TabIndex = 112
        Me.txtX21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblW21
        '
        Me.lblW21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblW21.Location = New System.Drawing.Point(609, 408)
        Me.lblW21.Name = "lblW21"
        Me.lblW21.Size = New System.Drawing.Size(65, 26)
        Me.lblW21.TabIndex = 111
        Me.lblW21.Text = "-"
        Me.lblW21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblY21
        '
        Me.lblY21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblY21.Location = New System.Drawing.Point(460, 408)
        Me.lblY21.Name = "lblY21"
        Me.lblY21.Size = New System.Drawing.Size(65, 26)
        Me.lblY21.TabIndex = 110
        Me.lblY21.Text = "-"
        Me.lblY21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(485, 376)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 20)
        Me.Label17.TabIndex = 109
        Me.Label17.Text = "y"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(557, 376)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(18, 20)
        Me.Label18.TabIndex = 108
        Me.Label18.Text = "z"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(630, 376)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 20)
        Me.Label19.TabIndex = 107
        Me.Label19.Text = "w"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(411, 376)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 20)
        Me.Label20.TabIndex = 106
        Me.Label20.Text = "x"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtH12
        '
        Me.txtH12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtH12.Location = New System.Drawing.Point(96, 412)
        Me.txtH12.Name = "txtH12"
        Me.txtH12.Size = New System.Drawing.Size(80, 26)
        Me.txtH12.TabIndex = 103
        Me.txtH12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbTrida2
        '
        Me.cmbTrida2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrida2.FormattingEnabled = True
        Me.cmbTrida2.Items.AddRange(New Object() {"Třída LPS I", "Třída LPS II", "Třída LPS III", "Třída LPS IV"})
        Me.cmbTrida2.Location = New System.Drawing.Point(52, 378)
        Me.cmbTrida2.Name = "cmbTrida2"
        Me.cmbTrida2.Size = New System.Drawing.Size(124, 28)
        Me.cmbTrida2.TabIndex = 102
        Me.cmbTrida2.Text = "Třída LPS I"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(47, 415)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 20)
        Me.Label14.TabIndex = 104
        Me.Label14.Text = "h1 ="
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(182, 415)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 20)
        Me.Label15.TabIndex = 105
        Me.Label15.Text = "m"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.navrhOP1
        Me.PictureBox3.Location = New System.Drawing.Point(19, 25)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(443, 333)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 101
        Me.PictureBox3.TabStop = False
        '
        'frmOP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(693, 529)
        Me.Controls.Add(Me.lblX23)
        Me.Controls.Add(Me.lblX22)
        Me.Controls.Add(Me.lblW23)
        Me.Controls.Add(Me.lblY23)
        Me.Controls.Add(Me.lblZ22)
        Me.Controls.Add(Me.lblW22)
        Me.Controls.Add(Me.lblZ21)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lblR2)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lblAlfa2)
        Me.Controls.Add(Me.txtZ23)
        Me.Controls.Add(Me.txtY22)
        Me.Controls.Add(Me.txtX21)
        Me.Controls.Add(Me.lblW21)
        Me.Controls.Add(Me.lblY21)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtH12)
        Me.Controls.Add(Me.cmbTrida2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PictureBox3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmOP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Návrh jímače"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TimStart As System.Windows.Forms.Timer
    Friend WithEvents TimVyp As System.Windows.Forms.Timer
    Friend WithEvents lblX23 As System.Windows.Forms.Label
    Friend WithEvents lblX22 As System.Windows.Forms.Label
    Friend WithEvents lblW23 As System.Windows.Forms.Label
    Friend WithEvents lblY23 As System.Windows.Forms.Label
    Friend WithEvents lblZ22 As System.Windows.Forms.Label
    Friend WithEvents lblW22 As System.Windows.Forms.Label
    Friend WithEvents lblZ21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblR2 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblAlfa2 As System.Windows.Forms.Label
    Friend WithEvents txtZ23 As System.Windows.Forms.TextBox
    Friend WithEvents txtY22 As System.Windows.Forms.TextBox
    Friend WithEvents txtX21 As System.Windows.Forms.TextBox
    Friend WithEvents lblW21 As System.Windows.Forms.Label
    Friend WithEvents lblY21 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtH12 As System.Windows.Forms.TextBox
    Friend WithEvents cmbTrida2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
End Class
