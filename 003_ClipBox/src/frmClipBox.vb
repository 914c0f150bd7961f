' Keeps a 50-row clipboard history in a ListView, where ticked rows are kept entries and unticked
' rows hold placeholders or unkept text. A timer polls the clipboard text and places each new text
' after the ticked rows, ahead of the unticked ones. Ticked rows are written to settings as Clip1,
' Clip2 and onward on close and read back on load, together with window geometry, poll interval
' and the minimize option. The handlers share pubCteni (polling on or off), staryobsah (last text
' seen), pubMinim and pubInterval. Copying a row back to the clipboard updates staryobsah so that
' the next tick does not capture it again.
Partial Public Class frmClipBox

#Region " Windows Form Designer generated code "

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

#End Region

#Region "Inicializace"
	Private Sub frmClipBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Any exception skips the remaining steps. Before the geometry is read, staryobsah is
            ' set to the current clipboard text so that text already on the clipboard at startup
            ' is not captured.
            nastavInterval()  'nastavení intervalu kopií
            pubCteni = 1	  'zapnutí čtení
            nactiClip()		  'načtení clipu z registru do boxu
            nastavMinim()	  'nastavení minimalizace a nastavení menu
            'nastavení poslední kopie
            obsahschranky = schranka.GetData(DataFormats.Text, False)
            staryobsah = obsahschranky
            'velikost a dekorace formu
            If 1 * GetSetting("Obrotia", "ClipBox", "Šířka", "") > 100 Then
                Me.Width = CInt(GetSetting("Obrotia", "ClipBox", "Šířka", ""))
                Me.Height = CInt(GetSetting("Obrotia", "ClipBox", "Výška", ""))
                Me.Top = CInt(GetSetting("Obrotia", "ClipBox", "Nahoře", ""))
                Me.Left = CInt(GetSetting("Obrotia", "ClipBox", "Vpravo", ""))
            End If
        Catch
        End Try

	End Sub

    Private Sub nastavMinim()

        Try
            ' A missing setting makes CInt("") throw, and the catch turns the option off.
            pubMinim = CInt(GetSetting("Obrotia", "ClipBox", "Minimalizovat", ""))
            If pubMinim > 0 Then mnuMinim.Checked = True
        Catch
            pubMinim = 0
            mnuMinim.Checked = False
        End Try

	End Sub


    Private Sub nactiClip()

        Dim record As String
        Dim clipitem As Integer

        Try
            ' Exactly one row is added per pass, so clipitem is also the index of the row just
            ' added and can be used to tick it.
            For clipitem = 0 To 49

                record = GetSetting("Obrotia", "ClipBox", "Clip" & CStr(clipitem + 1), "")
                ' Stored text of three characters or fewer is loaded as an empty placeholder and
                ' so is not saved again.
                If Len(record) > 3 Then
					'vyplní políčka clipboardem
					ListBox.Items.Add(record)
					ListBox.Items(clipitem).Checked = True
                Else
					'prázdná políčka
					ListBox.Items.Add("...")
				End If

			Next
        Catch
            For clipitem = 1 To 50
                If clipitem >= 50 Then Exit For
                ListBox.Items.Add("...")
            Next
        End Try

	End Sub

    Private Sub nastavInterval()

        Try
            ' The 500 default matters only when the stored value parses. A missing value throws,
            ' and the catch applies 500. A stored value of 1 or less leaves the designer interval
            ' on the timer.
            pubInterval = 500
            pubInterval = CLng(GetSetting("Obrotia", "ClipBox", "Interval", ""))
            If pubInterval > 1 Then
                Timer.Interval = pubInterval
                mnuRychlost.Text = "Rychlost čtení " & pubInterval & " ms"
            End If
        Catch
            pubInterval = 500
            Timer.Interval = pubInterval
            mnuRychlost.Text = "Rychlost čtení " & pubInterval & " ms"
        End Try

    End Sub
#End Region

#Region "Zavření"

    Private Sub frmClipBox_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        ' The window is set back to normal before its geometry is saved, so the size and position
        ' of a minimized window are not stored.
        MyBase.Show()
        Me.WindowState = FormWindowState.Normal
        'uložení velikosti formu
        SaveSetting("Obrotia", "ClipBox", "Šířka", CStr(MyBase.Width))
        SaveSetting("Obrotia", "ClipBox", "Výška", CStr(MyBase.Height))
        SaveSetting("Obrotia", "ClipBox", "Nahoře", CStr(MyBase.Top))
        SaveSetting("Obrotia", "ClipBox", "Vpravo", CStr(MyBase.Left))
        'uložení obsahu clipboardu
        ulozClip()
    End Sub

    Private Sub ulozClip()

        Dim clipitem As Integer, rec As Integer = 1
        Try
            ' All fifty keys are removed first. Otherwise entries from an earlier, longer save
            ' would survive beyond the new count.
            smazpolozkyvreg()
            For clipitem = 0 To 49
                ' Only ticked rows are saved, and they are numbered without gaps. For example,
                ' ticked rows 0, 3 and 7 become Clip1, Clip2 and Clip3.
                If ListBox.Items(clipitem).Checked = True Then
                    'pokud není políčko prázdné
                    SaveSetting("Obrotia", "ClipBox", "Clip" & CStr(rec), ListBox.Items(clipitem).Text)
                    rec += 1
                End If
            Next
        Catch
        End Try
    End Sub

    Private Sub smazpolozkyvreg()
        ' DeleteSetting throws for a key that does not exist, so errors are ignored and every
        ' remaining key is still tried.
        On Error Resume Next
        'smazány všechny položky 
        Dim i As Integer
        For i = 1 To 50
            DeleteSetting("Obrotia", "ClipBox", "Clip" & CStr(i))
        Next
    End Sub

#End Region

#Region "Schránka a čtení schránky"

    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick

        Try
            If pubCteni = 0 Then Exit Sub
            obsahschranky = schranka.GetData(DataFormats.Text, False)
            If obsahschranky Is Nothing Then Exit Sub

            ' Comparing with the last text seen stops the same content from being added on every
            ' tick while it stays on the clipboard.
            If obsahschranky = staryobsah Then Exit Sub
            staryobsah = obsahschranky
            zapispolozku(obsahschranky)

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the list in the order ticked rows, new text, unticked rows, keeping the original
    ''' order inside each group. Because all 50 rows are split and one row is added, the last
    ''' unticked row drops off. For example, A ticked, placeholder, B ticked, C unticked and 46
    ''' placeholders become A, B, new, placeholder, C and 45 placeholders.
    ''' </summary>
    Private Sub zapispolozku(ByVal obsahschranky As String)

        Dim pozicevzorek As Integer
        Dim pozicepolicek As Integer
        Dim policku As Integer
        Dim vzorky(50) As String
        Dim policka(50) As String
        Try
            For policku = 0 To 49
                If ListBox.Items(policku).Checked = True Then
                    'pokud není políčko prázdné
                    vzorky(pozicevzorek) = ListBox.Items(policku).Text
                    pozicevzorek += 1
                Else
                    'prázdná políčka
                    policka(pozicepolicek) = ListBox.Items(policku).Text
                    pozicepolicek += 1
                End If
            Next
            ListBox.Clear()
            Dim pozicevlist As Integer
            For policku = 0 To pozicevzorek - 1
                If pozicevlist > 49 Then Exit Sub
                ListBox.Items.Add(vzorky(policku))
                ListBox.Items(policku).Checked = True
                pozicevlist += 1
            Next
            ' With all 50 entries ticked there is no place for the new text.
            If pozicevlist > 49 Then Exit Sub
            ' The new row is added unticked, so it is only kept across restarts if the user ticks
            ' it.
            ListBox.Items.Add(obsahschranky)
            pozicevlist += 1
            ' The loop bound is one past the last unticked row, and the guard stops it once 50
            ' rows exist.
            For policku = 0 To pozicepolicek
                If pozicevlist > 49 Then Exit Sub
                ListBox.Items.Add(policka(policku))
                ListBox.Items(pozicevlist).Checked = False
                pozicevlist += 1
            Next
        Catch
        End Try

    End Sub

#End Region

#Region "Nabídka"

    Private Sub mnuCtení_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCtení.Click

        ' A checked menu item means polling is off. When polling is switched back on, staryobsah
        ' is refreshed so that text copied during the pause is not captured.
        If Not mnuCtení.Checked Then
            pubCteni = 0
            mnuCtení.Checked = True
            cmnuVypCteni.Checked = True
        Else
            pubCteni = 1
            mnuCtení.Checked = False
            cmnuVypCteni.Checked = False
            obsahschranky = schranka.GetData(DataFormats.Text, False)
            staryobsah = obsahschranky
        End If

    End Sub

    Private Sub mnuRychlost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRychlost.Click

        'rychlost čítání schránky
        Try
            ' Cancelling returns an empty string and non-numeric input also makes CDbl throw. In
            ' both cases the setting, the timer and the caption stay unchanged.
            Dim odpoved As Double = CDbl(InputBox("Zadejte rychlost čtení (ms)", "Rychlost čtení", "500"))
            ' Values under 100 are raised to 100, so an input of 40 gives a 100 ms interval.
            If odpoved < 100 Then odpoved = 100
            pubInterval = odpoved
            mnuRychlost.Text = "Rychlost čtení " & odpoved & " ms"
            SaveSetting("Obrotia", "ClipBox", "Interval", CStr(pubInterval))
            Timer.Interval = pubInterval
        Catch

        End Try

    End Sub

    Private Sub ListBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox.MouseDown

        Dim i As ListViewItem
        Dim kolekce As System.Windows.Forms.ListView.SelectedListViewItemCollection
        Dim pozicecteni As Integer = pubCteni
		Try
			' A right click copies each selected row to the clipboard. With several rows selected,
			' each copy replaces the previous one, so the last selected row ends up on the
			' clipboard.
			If e.Button = MouseButtons.Right Then
				kolekce = Me.ListBox.SelectedItems
				For Each i In kolekce
					pubCteni = 0
					Clipboard.SetDataObject(i.Text)
					' staryobsah is set to the text read back from the clipboard, so the next tick
					' sees no change and does not add the row again.
					staryobsah = schranka.GetData(DataFormats.Text, False)
					pubCteni = pozicecteni
                    If pubMinim = 1 Then Me.WindowState = FormWindowState.Minimized
					TimProgress.Enabled = True
				Next i

			End If
		Catch
		End Try

	End Sub

    Private Sub mnuVseOdznacit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVseOdznacit.Click
        Try
            Dim i As Integer
            ' These loops assume the list holds 50 rows. With fewer rows the index throws and the
            ' catch ends the loop.
            For i = 0 To 49
                ListBox.Items(i).Checked = False
            Next
        Catch
        End Try
    End Sub

    Private Sub mnuVseOznacit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVseOznacit.Click
        Try
            Dim i As Integer
            For i = 0 To 49
                ' Placeholder rows are skipped so that they are not saved as entries.
                If ListBox.Items(i).Text = "..." Then Continue For
                ListBox.Items(i).Checked = True
            Next
        Catch
        End Try
    End Sub

    Private Sub mnuVseSmaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVseSmaz.Click
        Try
            Dim i As Integer
            For i = 0 To 49
                ListBox.Items(i).Text = "..."
                ListBox.Items(i).Checked = False
            Next
        Catch
        End Try
    End Sub

    Private Sub mnuNapoveda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNapoveda.Click

        Try
            ' The help page path is built from a folder stored under a different settings section
            ' and quoted as a whole.
            Dim s As String = GetSetting("Obrotia", "Apl", "RevQUICK", "")
            s = ("""" + s + "\Data\NapovedaClipBox.htm""")
            Process.Start(s)
        Catch
        End Try

    End Sub

    Private Sub mnuSmazVyber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSmazVyber.Click

        Dim i As ListViewItem
        Dim kolekce As System.Windows.Forms.ListView.SelectedListViewItemCollection
        Try
			kolekce = Me.ListBox.SelectedItems
			For Each i In kolekce
                ' The cleared rows stay where they are as placeholders until the next capture
                ' moves them behind the ticked rows.
                i.Text = "..."
				i.Checked = False
			Next i

		Catch
		End Try

	End Sub

    Private Sub mnuMinim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMinim.Click

		Try
			If Not mnuMinim.Checked Then
				pubMinim = 1
				mnuMinim.Checked = True
				cmnuMinimalizovat.Checked = True
			Else
				pubMinim = 0
				mnuMinim.Checked = False
				cmnuMinimalizovat.Checked = False
			End If
			' Saved as 1 or 0, which nastavMinim reads back at startup.
			SaveSetting("Obrotia", "ClipBox", "Minimalizovat", CStr(pubMinim))
		Catch
		End Try

	End Sub

    Private Sub TimProgress_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimProgress.Tick

        Try
            ' Shows copy feedback in the title bar: the caption is cleared, one dot is added per
            ' tick, and after ten dots the title is restored and the timer stops.
            If Me.Text = "ClipBox" Then Me.Text = ""
            Me.Text = Me.Text & "."
            If Me.Text = ".........." Then
                Me.Text = "ClipBox"
                TimProgress.Enabled = False
            End If
        Catch
            Me.Text = "ClipBox"
        End Try

    End Sub

    Private Sub mnuKonec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuKonec.Click
        ' The close handler is called directly so that the geometry and ticked rows are saved
        ' before the application exits.
        frmClipBox_Closed(sender, e)
        Application.Exit()
    End Sub

    Private Sub cmnuOznačit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuOznačit.Click
        ' Each context-menu item forwards to its main-menu counterpart, so the shared state stays
        ' in one place.
        mnuVseOznacit_Click(sender, e)
    End Sub

    Private Sub cmnuOdznačit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuOdznačit.Click
        mnuVseOdznacit_Click(sender, e)
    End Sub

    Private Sub cmnuSmazat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuSmazat.Click
        mnuVseSmaz_Click(sender, e)
    End Sub

    Private Sub cmnuSmazatVyber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuSmazatVyber.Click
        mnuSmazVyber_Click(sender, e)
    End Sub

    Private Sub cmnuKonec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuKonec.Click
        mnuKonec_Click(sender, e)
    End Sub

    Private Sub cmnuVypCteni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuVypCteni.Click
        mnuCtení_Click(sender, e)
    End Sub

    Private Sub cmnuMinimalizovat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuMinimalizovat.Click
        mnuMinim_Click(sender, e)
    End Sub

    'akce pro zmenšení
    Private Sub NotifyIcon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon.DoubleClick
        ' Double-clicking the notification icon brings back a minimized window.
        Try
            Me.WindowState = FormWindowState.Normal
        Catch
        End Try
    End Sub

#End Region

#Region "funkce pro CTRL + C"

    Private Sub mnuVseDoSchranky_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVseDoSchranky.Click

		Dim i As ListViewItem
        Dim kolekce As System.Windows.Forms.ListView.SelectedListViewItemCollection
        Dim textSchranky As String
		Dim pozicecteni As Integer = pubCteni
		Try
			kolekce = Me.ListBox.SelectedItems
			For Each i In kolekce
				pubCteni = 0
				' The selected rows are joined, each followed by CR LF, and the clipboard is
				' rewritten after each row. For rows a and b the clipboard ends up holding "a", CR
				' LF, "b", CR LF. staryobsah gets the same text so the timer ignores it.
				textSchranky = textSchranky & i.Text & vbCrLf
				Clipboard.SetDataObject(textSchranky)
				staryobsah = textSchranky
				pubCteni = pozicecteni
                If pubMinim = 1 Then Me.WindowState = FormWindowState.Minimized
				TimProgress.Enabled = True
			Next i

		Catch
		End Try


	End Sub

#End Region


End Class
