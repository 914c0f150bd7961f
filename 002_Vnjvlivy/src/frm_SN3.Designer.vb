Partial Class frmČSN3
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Friend WithEvents Strom As System.Windows.Forms.TreeView
	Friend WithEvents Img As System.Windows.Forms.ImageList
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	
	Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
	Friend WithEvents RTFbox As System.Windows.Forms.RichTextBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmČSN3))
		Me.Strom = New System.Windows.Forms.TreeView()
		Me.Img = New System.Windows.Forms.ImageList(Me.components)
		Me.Splitter1 = New System.Windows.Forms.Splitter()
		Me.RTFbox = New System.Windows.Forms.RichTextBox()
		Me.SuspendLayout()
		'
		'Strom
		'
		Me.Strom.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me.Strom.Dock = System.Windows.Forms.DockStyle.Left
		Me.Strom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Strom.ImageList = Me.Img
		Me.Strom.Location = New System.Drawing.Point(0, 0)
		Me.Strom.Name = "Strom"
		Me.Strom.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("A - vnější činitel prostředí", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Teplota okolí - AA", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AA1", 4, 6), New System.Windows.Forms.TreeNode("AA2", 4, 6), New System.Windows.Forms.TreeNode("AA3", 4, 6), New System.Windows.Forms.TreeNode("AA4", 5, 7), New System.Windows.Forms.TreeNode("AA5", 5, 7), New System.Windows.Forms.TreeNode("AA6", 4, 6), New System.Windows.Forms.TreeNode("AA7", 4, 6), New System.Windows.Forms.TreeNode("AA8", 4, 6)}), New System.Windows.Forms.TreeNode("Atmosférické podmínky v okolí - AB", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AB1", 4, 6), New System.Windows.Forms.TreeNode("AB2", 4, 6), New System.Windows.Forms.TreeNode("AB3", 4, 6), New System.Windows.Forms.TreeNode("AB4", 5, 7), New System.Windows.Forms.TreeNode("AB5", 5, 7), New System.Windows.Forms.TreeNode("AB6", 4, 4), New System.Windows.Forms.TreeNode("AB7", 4, 6), New System.Windows.Forms.TreeNode("AB8", 4, 6)}), New System.Windows.Forms.TreeNode("Nadmořská výška - AC", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AC1", 5, 7), New System.Windows.Forms.TreeNode("AC2", 4, 6)}), New System.Windows.Forms.TreeNode("Výskyt vody - AD", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AD1", 5, 7), New System.Windows.Forms.TreeNode("AD2", 4, 6), New System.Windows.Forms.TreeNode("AD3", 4, 6), New System.Windows.Forms.TreeNode("AD4", 4, 6), New System.Windows.Forms.TreeNode("AD5", 4, 6), New System.Windows.Forms.TreeNode("AD6", 4, 6), New System.Windows.Forms.TreeNode("AD7", 4, 6), New System.Windows.Forms.TreeNode("AD8", 4, 6)}), New System.Windows.Forms.TreeNode("Výskyt cizích pevných těles - AE", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AE1", 5, 7), New System.Windows.Forms.TreeNode("AE2", 4, 6), New System.Windows.Forms.TreeNode("AE3", 4, 6), New System.Windows.Forms.TreeNode("AE4", 4, 6), New System.Windows.Forms.TreeNode("AE5", 4, 6), New System.Windows.Forms.TreeNode("AE6", 4, 6)}), New System.Windows.Forms.TreeNode("Výskyt korozivních nebo znečisťujících látek - AF", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AF1", 5, 7), New System.Windows.Forms.TreeNode("AF2", 4, 6), New System.Windows.Forms.TreeNode("AF3", 4, 6), New System.Windows.Forms.TreeNode("AF4", 4, 6)}), New System.Windows.Forms.TreeNode("Rázy - AG", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AG1", 5, 7), New System.Windows.Forms.TreeNode("AG2", 4, 6), New System.Windows.Forms.TreeNode("AG3", 4, 6)}), New System.Windows.Forms.TreeNode("Vibrace - AH", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AH1", 5, 7), New System.Windows.Forms.TreeNode("AH2", 4, 6), New System.Windows.Forms.TreeNode("AH3", 4, 6)}), New System.Windows.Forms.TreeNode("Ostatní mechanická namáhání - AJ", 3, 3), New System.Windows.Forms.TreeNode("Výskyt rostlinstva nebo plísní - AK", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AK1", 5, 7), New System.Windows.Forms.TreeNode("AK2", 4, 6)}), New System.Windows.Forms.TreeNode("Výskyt živočichů - AL", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AL1", 5, 7), New System.Windows.Forms.TreeNode("AL2", 4, 6)}), New System.Windows.Forms.TreeNode("Elektromagnetická, elektrostatická nebo ionizující působení - AM", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AM1", 5, 7), New System.Windows.Forms.TreeNode("AM2", 4, 6), New System.Windows.Forms.TreeNode("AM3", 4, 6), New System.Windows.Forms.TreeNode("AM4", 4, 6), New System.Windows.Forms.TreeNode("AM5", 4, 6), New System.Windows.Forms.TreeNode("AM6", 4, 6), New System.Windows.Forms.TreeNode("dle ČSN 33 2000-5-51", 8, 8)}), New System.Windows.Forms.TreeNode("Sluneční záření - AN", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AN1", 5, 7), New System.Windows.Forms.TreeNode("AN2", 4, 6), New System.Windows.Forms.TreeNode("AN3", 4, 6)}), New System.Windows.Forms.TreeNode("Seismické účinky - AP", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AP1", 5, 7), New System.Windows.Forms.TreeNode("AP2", 4, 6), New System.Windows.Forms.TreeNode("AP3", 4, 6), New System.Windows.Forms.TreeNode("AP4", 4, 6)}), New System.Windows.Forms.TreeNode("Bouřková činnost - AQ", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AQ1", 5, 7), New System.Windows.Forms.TreeNode("AQ2", 4, 6), New System.Windows.Forms.TreeNode("AQ3", 4, 6)}), New System.Windows.Forms.TreeNode("Pohyb vzduchu - AR", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AR1", 5, 7), New System.Windows.Forms.TreeNode("AR2", 4, 6), New System.Windows.Forms.TreeNode("AR3", 4, 6)}), New System.Windows.Forms.TreeNode("Vítr - AS", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("AS1", 5, 7), New System.Windows.Forms.TreeNode("AS2", 4, 6), New System.Windows.Forms.TreeNode("AS3", 4, 6)})}), New System.Windows.Forms.TreeNode("B - využití", 1, 1, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Schopnost osob - BA", 1, 1, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("BA1", 5, 7), New System.Windows.Forms.TreeNode("BA2", 4, 6), New System.Windows.Forms.TreeNode("BA3", 4, 6), New System.Windows.Forms.TreeNode("BA4", 4, 6), New System.Windows.Forms.TreeNode("BA5", 4, 6)}), New System.Windows.Forms.TreeNode("Elektrický odpor lidského těla - BB", 3, 3), New System.Windows.Forms.TreeNode("Dotyk osob s potenciálem země - BC", 1, 1, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("BC1", 5, 7), New System.Windows.Forms.TreeNode("BC2", 4, 6), New System.Windows.Forms.TreeNode("BC3", 4, 6), New System.Windows.Forms.TreeNode("BC4", 4, 6)}), New System.Windows.Forms.TreeNode("Podmínky úniku v případě nebezpečí - BD", 1, 1, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("BD1", 5, 7), New System.Windows.Forms.TreeNode("BD2", 4, 6), New System.Windows.Forms.TreeNode("BD3", 4, 6), New System.Windows.Forms.TreeNode("BD4", 4, 6)}), New System.Windows.Forms.TreeNode("Povaha zpracovávaných nebo skladovaných látek - BE", 1, 1, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("BE1", 5, 7), New System.Windows.Forms.TreeNode("BE2", 4, 6), New System.Windows.Forms.TreeNode("BE2N1", 4, 6), New System.Windows.Forms.TreeNode("BE2N2", 4, 6), New System.Windows.Forms.TreeNode("BE2N3", 4, 6), New System.Windows.Forms.TreeNode("BE3", 4, 6), New System.Windows.Forms.TreeNode("BE3N1", 4, 6), New System.Windows.Forms.TreeNode("BE3N2", 4, 6), New System.Windows.Forms.TreeNode("BE3N3", 4, 6), New System.Windows.Forms.TreeNode("BE4", 4, 6)})}), New System.Windows.Forms.TreeNode("C - konstrukce budovy", 2, 2, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Stavební materiály - CA", 2, 2, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("CA1", 5, 7), New System.Windows.Forms.TreeNode("CA2", 4, 6)}), New System.Windows.Forms.TreeNode("Konstrukce budovy - CB", 2, 2, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("CB1", 5, 7), New System.Windows.Forms.TreeNode("CB2", 4, 6), New System.Windows.Forms.TreeNode("CB3", 4, 6), New System.Windows.Forms.TreeNode("CB4", 4, 6)})})})
		Me.Strom.Size = New System.Drawing.Size(344, 550)
		Me.Strom.TabIndex = 0
		'
		'Img
		'
		Me.Img.ImageSize = New System.Drawing.Size(16, 16)
		Me.Img.ImageStream = CType(resources.GetObject("Img.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.Img.TransparentColor = System.Drawing.Color.Transparent
		'
		'Splitter1
		'
		Me.Splitter1.Location = New System.Drawing.Point(344, 0)
		Me.Splitter1.Name = "Splitter1"
		Me.Splitter1.Size = New System.Drawing.Size(8, 550)
		Me.Splitter1.TabIndex = 1
		Me.Splitter1.TabStop = False
		'
		'RTFbox
		'
		Me.RTFbox.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RTFbox.HideSelection = False
		Me.RTFbox.Location = New System.Drawing.Point(352, 0)
		Me.RTFbox.Name = "RTFbox"
		Me.RTFbox.ReadOnly = True
		Me.RTFbox.Size = New System.Drawing.Size(408, 550)
		Me.RTFbox.TabIndex = 2
		Me.RTFbox.Text = ""
		'
		'frmČSN3
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(760, 550)
		Me.Controls.Add(Me.RTFbox)
		Me.Controls.Add(Me.Splitter1)
		Me.Controls.Add(Me.Strom)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Name = "frmČSN3"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Vnější vlivy dle ČSN 33 2000-3   (F1 - editace dat)"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me.ResumeLayout(False)

	End Sub
End Class
