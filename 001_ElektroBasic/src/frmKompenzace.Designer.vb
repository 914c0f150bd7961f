<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKompenzace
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKompenzace))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtV = New System.Windows.Forms.TextBox()
        Me.lblVodic = New System.Windows.Forms.Label()
        Me.lblPojistka = New System.Windows.Forms.Label()
        Me.lblProud = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtKVAr = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.picTisk = New System.Windows.Forms.PictureBox()
        Me.picUlozjako = New System.Windows.Forms.PictureBox()
        Me.picUloz = New System.Windows.Forms.PictureBox()
        Me.picOtevri = New System.Windows.Forms.PictureBox()
        Me.picNovy = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.WB = New System.Windows.Forms.WebBrowser()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TimStart = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.TimVyp = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.picTisk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picUlozjako, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picUloz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOtevri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNovy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.pozadiZ
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtV)
        Me.Panel1.Controls.Add(Me.lblVodic)
        Me.Panel1.Controls.Add(Me.lblPojistka)
        Me.Panel1.Controls.Add(Me.lblProud)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtKVAr)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(711, 174)
        Me.Panel1.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(230, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 20)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "V"
        '
        'txtV
        '
        Me.txtV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtV.Location = New System.Drawing.Point(159, 6)
        Me.txtV.Name = "txtV"
        Me.txtV.Size = New System.Drawing.Size(65, 26)
        Me.txtV.TabIndex = 0
        Me.txtV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblVodic
        '
        Me.lblVodic.BackColor = System.Drawing.Color.Transparent
        Me.lblVodic.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVodic.ForeColor = System.Drawing.Color.Navy
        Me.lblVodic.Location = New System.Drawing.Point(8, 90)
        Me.lblVodic.Name = "lblVodic"
        Me.lblVodic.Size = New System.Drawing.Size(371, 20)
        Me.lblVodic.TabIndex = 92
        '
        'lblPojistka
        '
        Me.lblPojistka.BackColor = System.Drawing.Color.Transparent
        Me.lblPojistka.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPojistka.ForeColor = System.Drawing.Color.Navy
        Me.lblPojistka.Location = New System.Drawing.Point(8, 64)
        Me.lblPojistka.Name = "lblPojistka"
        Me.lblPojistka.Size = New System.Drawing.Size(371, 20)
        Me.lblPojistka.TabIndex = 91
        '
        'lblProud
        '
        Me.lblProud.BackColor = System.Drawing.Color.Transparent
        Me.lblProud.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProud.ForeColor = System.Drawing.Color.Navy
        Me.lblProud.Location = New System.Drawing.Point(8, 35)
        Me.lblProud.Name = "lblProud"
        Me.lblProud.Size = New System.Drawing.Size(371, 20)
        Me.lblProud.TabIndex = 90
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(365, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 20)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "kVAr"
        '
        'txtKVAr
        '
        Me.txtKVAr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKVAr.Location = New System.Drawing.Point(294, 6)
        Me.txtKVAr.Name = "txtKVAr"
        Me.txtKVAr.Size = New System.Drawing.Size(65, 26)
        Me.txtKVAr.TabIndex = 1
        Me.txtKVAr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Location = New System.Drawing.Point(-1, 120)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(3000, 55)
        Me.Panel3.TabIndex = 87
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.picTisk)
        Me.GroupBox1.Controls.Add(Me.picUlozjako)
        Me.GroupBox1.Controls.Add(Me.picUloz)
        Me.GroupBox1.Controls.Add(Me.picOtevri)
        Me.GroupBox1.Controls.Add(Me.picNovy)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(202, 47)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'picTisk
        '
        Me.picTisk.BackColor = System.Drawing.Color.Transparent
        Me.picTisk.BackgroundImage = CType(resources.GetObject("picTisk.BackgroundImage"), System.Drawing.Image)
        Me.picTisk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTisk.Image = My.Resources.Resources.TISK
        Me.picTisk.Location = New System.Drawing.Point(161, 9)
        Me.picTisk.Name = "picTisk"
        Me.picTisk.Size = New System.Drawing.Size(32, 32)
        Me.picTisk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTisk.TabIndex = 86
        Me.picTisk.TabStop = False
        '
        'picUlozjako
        '
        Me.picUlozjako.BackColor = System.Drawing.Color.Transparent
        Me.picUlozjako.BackgroundImage = CType(resources.GetObject("picUlozjako.BackgroundImage"), System.Drawing.Image)
        Me.picUlozjako.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picUlozjako.Image = My.Resources.Resources.ULOZjako
        Me.picUlozjako.Location = New System.Drawing.Point(123, 9)
        Me.picUlozjako.Name = "picUlozjako"
        Me.picUlozjako.Size = New System.Drawing.Size(32, 32)
        Me.picUlozjako.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picUlozjako.TabIndex = 85
        Me.picUlozjako.TabStop = False
        '
        'picUloz
        '
        Me.picUloz.BackColor = System.Drawing.Color.Transparent
        Me.picUloz.BackgroundImage = CType(resources.GetObject("picUloz.BackgroundImage"), System.Drawing.Image)
        Me.picUloz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picUloz.Image = My.Resources.Resources.ULOZ
        Me.picUloz.Location = New System.Drawing.Point(85, 9)
        Me.picUloz.Name = "picUloz"
        Me.picUloz.Size = New System.Drawing.Size(32, 32)
        Me.picUloz.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picUloz.TabIndex = 84
        Me.picUloz.TabStop = False
        '
        'picOtevri
        '
        Me.picOtevri.BackColor = System.Drawing.Color.Transparent
        Me.picOtevri.BackgroundImage = CType(resources.GetObject("picOtevri.BackgroundImage"), System.Drawing.Image)
        Me.picOtevri.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picOtevri.Image = My.Resources.Resources.otevri
        Me.picOtevri.Location = New System.Drawing.Point(47, 9)
        Me.picOtevri.Name = "picOtevri"
        Me.picOtevri.Size = New System.Drawing.Size(32, 32)
        Me.picOtevri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOtevri.TabIndex = 83
        Me.picOtevri.TabStop = False
        '
        'picNovy
        '
        Me.picNovy.BackColor = System.Drawing.Color.Transparent
        Me.picNovy.BackgroundImage = CType(resources.GetObject("picNovy.BackgroundImage"), System.Drawing.Image)
        Me.picNovy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picNovy.Image = My.Resources.Resources.novy
        Me.picNovy.Location = New System.Drawing.Point(9, 9)
        Me.picNovy.Name = "picNovy"
        Me.picNovy.Size = New System.Drawing.Size(32, 32)
        Me.picNovy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picNovy.TabIndex = 82
        Me.picNovy.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 20)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Kondenzátor 3 x"
        '
        'WB
        '
        Me.WB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WB.Location = New System.Drawing.Point(0, 0)
        Me.WB.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WB.Name = "WB"
        Me.WB.Size = New System.Drawing.Size(711, 496)
        Me.WB.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.WB)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(711, 496)
        Me.Panel2.TabIndex = 3
        '
        'TimStart
        '
        Me.TimStart.Enabled = True
        Me.TimStart.Interval = 1000
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "Tabulky Excel (*.xls)|*.xls"
        Me.OpenFileDialog.Title = """Vyberte soubor s tabulkou kompenzace"""
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.Filter = "Tabulky Excel (*.xls)|*.xls"
        Me.SaveFileDialog.Title = "Zvolte cestu a název pro nový soubor"
        '
        'TimVyp
        '
        Me.TimVyp.Interval = 300
        '
        'frmKompenzace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.pozadiZ
        Me.ClientSize = New System.Drawing.Size(711, 496)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmKompenzace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kompenzace"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.picTisk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picUlozjako, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picUloz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOtevri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNovy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtV As System.Windows.Forms.TextBox
    Friend WithEvents lblVodic As System.Windows.Forms.Label
    Friend WithEvents lblPojistka As System.Windows.Forms.Label
    Friend WithEvents lblProud As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtKVAr As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents picTisk As System.Windows.Forms.PictureBox
    Friend WithEvents picUlozjako As System.Windows.Forms.PictureBox
    Friend WithEvents picUloz As System.Windows.Forms.PictureBox
    Friend WithEvents picOtevri As System.Windows.Forms.PictureBox
    Friend WithEvents picNovy As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents WB As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TimStart As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TimVyp As System.Windows.Forms.Timer
End Class
