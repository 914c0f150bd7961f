<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJK2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJK2))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtMat = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtIz = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPZV = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbPR = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbTO = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbDruh = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtPR = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblIz = New System.Windows.Forms.Label
        Me.lblIn = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Materiál jádra (1 - Cu, 2 - Al):"
        '
        'txtMat
        '
        Me.txtMat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMat.Location = New System.Drawing.Point(248, 12)
        Me.txtMat.Name = "txtMat"
        Me.txtMat.Size = New System.Drawing.Size(80, 24)
        Me.txtMat.TabIndex = 1
        Me.txtMat.Text = "1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(230, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Izolace (1 - PVC, 2 - pryž):"
        '
        'txtIz
        '
        Me.txtIz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtIz.Location = New System.Drawing.Point(248, 42)
        Me.txtIz.Name = "txtIz"
        Me.txtIz.Size = New System.Drawing.Size(80, 24)
        Me.txtIz.TabIndex = 3
        Me.txtIz.Text = "1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(230, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Zatížené vodiče (1 - dva, 2 - tři):"
        '
        'txtPZV
        '
        Me.txtPZV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPZV.Location = New System.Drawing.Point(248, 72)
        Me.txtPZV.Name = "txtPZV"
        Me.txtPZV.Size = New System.Drawing.Size(80, 24)
        Me.txtPZV.TabIndex = 5
        Me.txtPZV.Text = "2"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(230, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Průřez jádra (mm²):"
        '
        'cmbPR
        '
        Me.cmbPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPR.Items.AddRange(New Object() {"1,5", "2,5", "4", "6", "10", "16", "25", "35", "50", "70", "95", "120", "150", "185", "240"})
        Me.cmbPR.Location = New System.Drawing.Point(248, 102)
        Me.cmbPR.Name = "cmbPR"
        Me.cmbPR.Size = New System.Drawing.Size(80, 24)
        Me.cmbPR.TabIndex = 7
        Me.cmbPR.Text = "2,5"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(230, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Teplota okolí (°C):"
        '
        'cmbTO
        '
        Me.cmbTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTO.Items.AddRange(New Object() {"10", "15", "20", "25", "30", "35", "40", "45", "50", "55"})
        Me.cmbTO.Location = New System.Drawing.Point(248, 132)
        Me.cmbTO.Name = "cmbTO"
        Me.cmbTO.Size = New System.Drawing.Size(80, 24)
        Me.cmbTO.TabIndex = 9
        Me.cmbTO.Text = "30"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(230, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Jisticí prvek:"
        '
        'cmbDruh
        '
        Me.cmbDruh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbDruh.Items.AddRange(New Object() {"Jistič", "Výkonový jistič", "Motorový spouštěč", "Pojistka gG", "Pojistka gF", "Pojistka gF1", "Závitová pojistka E27/E33", "Závitová pojistka E27/E33 ZP"})
        Me.cmbDruh.Location = New System.Drawing.Point(248, 162)
        Me.cmbDruh.Name = "cmbDruh"
        Me.cmbDruh.Size = New System.Drawing.Size(220, 24)
        Me.cmbDruh.TabIndex = 11
        Me.cmbDruh.Text = "Jistič"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 195)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(230, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Varianta prvku (1 až 5):"
        '
        'txtPR
        '
        Me.txtPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPR.Location = New System.Drawing.Point(248, 192)
        Me.txtPR.Name = "txtPR"
        Me.txtPR.Size = New System.Drawing.Size(80, 24)
        Me.txtPR.TabIndex = 13
        Me.txtPR.Text = "1"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 225)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(230, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Iz kabelu (A):"
        '
        'lblIz
        '
        Me.lblIz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIz.Location = New System.Drawing.Point(248, 222)
        Me.lblIz.Name = "lblIz"
        Me.lblIz.Size = New System.Drawing.Size(80, 24)
        Me.lblIz.TabIndex = 15
        Me.lblIz.Text = ""
        '
        'lblIn
        '
        Me.lblIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIn.Location = New System.Drawing.Point(12, 257)
        Me.lblIn.Name = "lblIn"
        Me.lblIn.Size = New System.Drawing.Size(230, 24)
        Me.lblIn.TabIndex = 16
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(388, 252)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 30)
        Me.btnOK.TabIndex = 17
        Me.btnOK.Text = "OK"
        '
        'frmJK2
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 294)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblIn)
        Me.Controls.Add(Me.lblIz)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtPR)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmbDruh)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbTO)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbPR)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPZV)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtIz)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtMat)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJK2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Jisticí prvek (obecně)"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMat As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtIz As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPZV As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbPR As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbTO As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbDruh As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPR As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblIz As System.Windows.Forms.Label
    Friend WithEvents lblIn As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
