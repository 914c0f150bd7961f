<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUcinnost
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUcinnost))
        Me.TimStart = New System.Windows.Forms.Timer(Me.components)
        Me.u3 = New System.Windows.Forms.Label
        Me.u2 = New System.Windows.Forms.TextBox
        Me.u1 = New System.Windows.Forms.TextBox
        Me.v1 = New System.Windows.Forms.Label
        Me.p3 = New System.Windows.Forms.TextBox
        Me.v3 = New System.Windows.Forms.TextBox
        Me.v2 = New System.Windows.Forms.TextBox
        Me.p1 = New System.Windows.Forms.TextBox
        Me.p2 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'TimStart
        '
        Me.TimStart.Enabled = True
        Me.TimStart.Interval = 1000
        '
        'u3
        '
        Me.u3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.u3.Location = New System.Drawing.Point(184, 184)
        Me.u3.Name = "u3"
        Me.u3.Size = New System.Drawing.Size(78, 24)
        Me.u3.TabIndex = 77
        Me.u3.Text = "-"
        Me.u3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'u2
        '
        Me.u2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.u2.Location = New System.Drawing.Point(188, 134)
        Me.u2.Name = "u2"
        Me.u2.Size = New System.Drawing.Size(74, 26)
        Me.u2.TabIndex = 68
        Me.u2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'u1
        '
        Me.u1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.u1.Location = New System.Drawing.Point(188, 85)
        Me.u1.Name = "u1"
        Me.u1.Size = New System.Drawing.Size(74, 26)
        Me.u1.TabIndex = 67
        Me.u1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'v1
        '
        Me.v1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.v1.Location = New System.Drawing.Point(314, 86)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(78, 24)
        Me.v1.TabIndex = 76
        Me.v1.Text = "-"
        Me.v1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'p3
        '
        Me.p3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.p3.Location = New System.Drawing.Point(45, 183)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(74, 26)
        Me.p3.TabIndex = 72
        Me.p3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'v3
        '
        Me.v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.v3.Location = New System.Drawing.Point(318, 183)
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(74, 26)
        Me.v3.TabIndex = 73
        Me.v3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'v2
        '
        Me.v2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.v2.Location = New System.Drawing.Point(318, 134)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(74, 26)
        Me.v2.TabIndex = 71
        Me.v2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p1
        '
        Me.p1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.p1.Location = New System.Drawing.Point(45, 85)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(74, 26)
        Me.p1.TabIndex = 65
        Me.p1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p2
        '
        Me.p2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.p2.Location = New System.Drawing.Point(41, 135)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(78, 24)
        Me.p2.TabIndex = 75
        Me.p2.Text = "-"
        Me.p2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(2, 54)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(418, 22)
        Me.Label27.TabIndex = 74
        Me.Label27.Text = "_________________________________________________________________________________" & _
            ""
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(157, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(138, 20)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Účinnost (%) - η"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(308, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Výkon (kW)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(36, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 20)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Příkon (kW)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmUcinnost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(422, 244)
        Me.Controls.Add(Me.u3)
        Me.Controls.Add(Me.u2)
        Me.Controls.Add(Me.u1)
        Me.Controls.Add(Me.v1)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.v3)
        Me.Controls.Add(Me.v2)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmUcinnost"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Účinnost"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TimStart As System.Windows.Forms.Timer
    Friend WithEvents u3 As System.Windows.Forms.Label
    Friend WithEvents u2 As System.Windows.Forms.TextBox
    Friend WithEvents u1 As System.Windows.Forms.TextBox
    Friend WithEvents v1 As System.Windows.Forms.Label
    Friend WithEvents p3 As System.Windows.Forms.TextBox
    Friend WithEvents v3 As System.Windows.Forms.TextBox
    Friend WithEvents v2 As System.Windows.Forms.TextBox
    Friend WithEvents p1 As System.Windows.Forms.TextBox
    Friend WithEvents p2 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
