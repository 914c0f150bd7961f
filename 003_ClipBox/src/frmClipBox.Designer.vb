Partial Public Class frmClipBox
    Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents mnuRychlost As System.Windows.Forms.MenuItem
    Friend WithEvents ListBox As System.Windows.Forms.ListView
	Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents mnuUprava As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVseOdznacit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVseOznacit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVseSmaz As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNapoveda As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSmazVyber As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMinim As System.Windows.Forms.MenuItem
    Friend WithEvents TimProgress As System.Windows.Forms.Timer
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKonec As System.Windows.Forms.MenuItem
    Private WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents cmnuOznačit As System.Windows.Forms.MenuItem
    Friend WithEvents cmnuOdznačit As System.Windows.Forms.MenuItem
    Friend WithEvents cmnuSmazat As System.Windows.Forms.MenuItem
    Friend WithEvents cmnuSmazatVyber As System.Windows.Forms.MenuItem
    Friend WithEvents cmnuKonec As System.Windows.Forms.MenuItem
    Friend WithEvents cmnuVypCteni As System.Windows.Forms.MenuItem
    Friend WithEvents cmnuMinimalizovat As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCtení As System.Windows.Forms.MenuItem
    Private WithEvents Nabídka As System.Windows.Forms.MainMenu
    Friend WithEvents mnuVseDoSchranky As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmClipBox))
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Nabídka = New System.Windows.Forms.MainMenu
        Me.mnuVseDoSchranky = New System.Windows.Forms.MenuItem
        Me.mnuUprava = New System.Windows.Forms.MenuItem
        Me.mnuVseOznacit = New System.Windows.Forms.MenuItem
        Me.mnuVseOdznacit = New System.Windows.Forms.MenuItem
        Me.mnuVseSmaz = New System.Windows.Forms.MenuItem
        Me.mnuSmazVyber = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuCtení = New System.Windows.Forms.MenuItem
        Me.mnuMinim = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.mnuRychlost = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuNapoveda = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuKonec = New System.Windows.Forms.MenuItem
        Me.ListBox = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.TimProgress = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenu = New System.Windows.Forms.ContextMenu
        Me.cmnuOznačit = New System.Windows.Forms.MenuItem
        Me.cmnuOdznačit = New System.Windows.Forms.MenuItem
        Me.cmnuSmazat = New System.Windows.Forms.MenuItem
        Me.cmnuSmazatVyber = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.cmnuVypCteni = New System.Windows.Forms.MenuItem
        Me.cmnuMinimalizovat = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.cmnuKonec = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'Timer
        '
        Me.Timer.Enabled = True
        Me.Timer.Interval = 500
        '
        'Nabídka
        '
        Me.Nabídka.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuVseDoSchranky, Me.mnuUprava})
        '
        'mnuVseDoSchranky
        '
        Me.mnuVseDoSchranky.Index = 0
        Me.mnuVseDoSchranky.Text = "Do s&chránky (Alt+C)"
        '
        'mnuUprava
        '
        Me.mnuUprava.Index = 1
        Me.mnuUprava.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuVseOznacit, Me.mnuVseOdznacit, Me.mnuVseSmaz, Me.mnuSmazVyber, Me.MenuItem3, Me.mnuCtení, Me.mnuMinim, Me.MenuItem7, Me.mnuRychlost, Me.MenuItem4, Me.mnuNapoveda, Me.MenuItem1, Me.mnuKonec})
        Me.mnuUprava.Text = "Úpravy"
        '
        'mnuVseOznacit
        '
        Me.mnuVseOznacit.Index = 0
        Me.mnuVseOznacit.Text = "Všechny označit"
        '
        'mnuVseOdznacit
        '
        Me.mnuVseOdznacit.Index = 1
        Me.mnuVseOdznacit.Text = "Všechny odznačit"
        '
        'mnuVseSmaz
        '
        Me.mnuVseSmaz.Index = 2
        Me.mnuVseSmaz.Text = "Vše smazat"
        '
        'mnuSmazVyber
        '
        Me.mnuSmazVyber.Index = 3
        Me.mnuSmazVyber.Text = "Smazat výběr"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 4
        Me.MenuItem3.Text = "-"
        '
        'mnuCtení
        '
        Me.mnuCtení.Index = 5
        Me.mnuCtení.Text = "Vypnout čtení"
        '
        'mnuMinim
        '
        Me.mnuMinim.Index = 6
        Me.mnuMinim.Text = "Minimalizovat při vložení"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 7
        Me.MenuItem7.Text = "-"
        '
        'mnuRychlost
        '
        Me.mnuRychlost.Index = 8
        Me.mnuRychlost.Text = "Rychlost čtení 500 ms"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 9
        Me.MenuItem4.Text = "-"
        '
        'mnuNapoveda
        '
        Me.mnuNapoveda.Index = 10
        Me.mnuNapoveda.Text = "Nápověda"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 11
        Me.MenuItem1.Text = "-"
        '
        'mnuKonec
        '
        Me.mnuKonec.Index = 12
        Me.mnuKonec.Text = "Konec"
        '
        'ListBox
        '
        Me.ListBox.CheckBoxes = True
        Me.ListBox.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox.HideSelection = False
        Me.ListBox.Location = New System.Drawing.Point(0, 0)
        Me.ListBox.Name = "ListBox"
        Me.ListBox.Size = New System.Drawing.Size(192, 447)
        Me.ListBox.TabIndex = 2
        Me.ListBox.View = System.Windows.Forms.View.List
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Column1"
        Me.ColumnHeader1.Width = 600
        '
        'TimProgress
        '
        Me.TimProgress.Interval = 50
        '
        'NotifyIcon
        '
        Me.NotifyIcon.ContextMenu = Me.ContextMenu
        Me.NotifyIcon.Icon = CType(resources.GetObject("NotifyIcon.Icon"), System.Drawing.Icon)
        Me.NotifyIcon.Text = "ClipBox"
        Me.NotifyIcon.Visible = True
        '
        'ContextMenu
        '
        Me.ContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cmnuOznačit, Me.cmnuOdznačit, Me.cmnuSmazat, Me.cmnuSmazatVyber, Me.MenuItem2, Me.cmnuVypCteni, Me.cmnuMinimalizovat, Me.MenuItem6, Me.cmnuKonec})
        '
        'cmnuOznačit
        '
        Me.cmnuOznačit.Index = 0
        Me.cmnuOznačit.Text = "Všechny označit"
        '
        'cmnuOdznačit
        '
        Me.cmnuOdznačit.Index = 1
        Me.cmnuOdznačit.Text = "Všechny odznačit"
        '
        'cmnuSmazat
        '
        Me.cmnuSmazat.Index = 2
        Me.cmnuSmazat.Text = "Vše smazat"
        '
        'cmnuSmazatVyber
        '
        Me.cmnuSmazatVyber.Index = 3
        Me.cmnuSmazatVyber.Text = "Smazat výběr"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 4
        Me.MenuItem2.Text = "-"
        '
        'cmnuVypCteni
        '
        Me.cmnuVypCteni.Index = 5
        Me.cmnuVypCteni.Text = "Vypnout čtení"
        '
        'cmnuMinimalizovat
        '
        Me.cmnuMinimalizovat.Index = 6
        Me.cmnuMinimalizovat.Text = "Minimalizovat při vložení"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 7
        Me.MenuItem6.Text = "-"
        '
        'cmnuKonec
        '
        Me.cmnuKonec.Index = 8
        Me.cmnuKonec.Text = "Konec"
        '
        'frmClipBox
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(192, 447)
        Me.Controls.Add(Me.ListBox)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.Nabídka
        Me.MinimumSize = New System.Drawing.Size(100, 200)
        Me.Name = "frmClipBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ClipBox"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
