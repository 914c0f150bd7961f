''' <summary>
''' The clipboard history through frmClipBox as the program starts it, each test from empty settings.
''' </summary>
Public Class ClipBoxTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own form and Dispose closes
    ''' it afterwards.
    ''' </summary>
    Private ReadOnly f As frmClipBox

    Public Sub New()
        Try
            ' DeleteSetting raises an error when the section does not exist, which is the case on
            ' a first run.
            DeleteSetting("Obrotia", "ClipBox")
        Catch
        End Try
        ' Reading every 100 ms keeps the tests short.
        SaveSetting("Obrotia", "ClipBox", "Interval", "100")
        ' Whatever is on the clipboard when the form opens is not taken into the list; no test
        ' below ever finds "start" in it.
        Clipboard.SetText("start")
        f = New frmClipBox
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    Private Function Texty() As String
        ' Only the first four places are joined, with "+" before ticked ones; free places read
        ' "...".
        Return String.Join("|", f.ListBox.Items.Cast(Of ListViewItem).Take(4).Select(Function(i) If(i.Checked, "+", "") & i.Text))
    End Function

    ''' <summary>Copies the text and lets the reading timer see it.</summary>
    Private Sub Zkopiruj(ByVal text As String)
        Clipboard.SetText(text)
        ' Waits until the reading timer has taken this text, then DoEvents lets the list update
        ' that follows run.
        Cekej(Function() staryobsah = text)
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ZaskrtnutePolozky_PrezijiKonecANovyStart_BezMezer()
        ' Ticked items at places 3 and 7 with an unticked one between them: closing saves only the
        ' ticked ones, as Clip1 and Clip2.
        f.ListBox.Items(3).Text = "první" : f.ListBox.Items(3).Checked = True
        f.ListBox.Items(7).Text = "druhá" : f.ListBox.Items(7).Checked = True
        f.ListBox.Items(5).Text = "neoznačená"
        f.Close()
        Assert.Equal("první", GetSetting("Obrotia", "ClipBox", "Clip1"))
        Assert.Equal("druhá", GetSetting("Obrotia", "ClipBox", "Clip2"))
        Assert.Equal("", GetSetting("Obrotia", "ClipBox", "Clip3"))
        Using znovu As New frmClipBox
            znovu.Show()
            ' On a new start the saved items fill the top places with no gaps, and the list is
            ' padded back to 50.
            Assert.Equal(50, znovu.ListBox.Items.Count)
            Assert.True(znovu.ListBox.Items(1).Checked)
            Assert.Equal("druhá", znovu.ListBox.Items(1).Text)
            Assert.Equal("...", znovu.ListBox.Items(2).Text)
        End Using
    End Sub

    <Fact>
    Public Sub NovyText_PoZaskrtnutych_JednouANejvysPadesat()
        f.ListBox.Items(0).Text = "stálá" : f.ListBox.Items(0).Checked = True
        Zkopiruj("a")
        Zkopiruj("b")
        ' The same text copied again is not added a second time.
        Clipboard.SetText("b")
        Application.DoEvents()
        Assert.Equal("+stálá|b|a|...", Texty())
        ' With one place held by the ticked item, only 49 remain for the fifty new texts.
        For i As Integer = 1 To 50
            Zkopiruj("text " & i)
        Next
        ' 49 unticked places: "a" and "b" have dropped off, the oldest kept is "text 2".
        Assert.Equal(50, f.ListBox.Items.Count)
        Assert.Equal("text 2", f.ListBox.Items(49).Text)
        Assert.Equal("+stálá|text 50|text 49|text 48", Texty())
    End Sub

    <Fact>
    Public Sub DoSchranky_AVlozeniPravymTlacitkem_SeNepridavaji()
        Zkopiruj("a")
        Zkopiruj("b")
        f.ListBox.Items(0).Selected = True
        f.ListBox.Items(1).Selected = True
        f.mnuVseDoSchranky.PerformClick()
        ' Copying the selection joins the items newest first, each ending with CRLF.
        Assert.Equal("b" & vbCrLf & "a" & vbCrLf, Clipboard.GetText())
        f.ListBox.Items(0).Selected = False
        Udalost(f.ListBox, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
        Assert.Equal("a", Clipboard.GetText())
        Cekej(Function() f.Text.StartsWith("."))
        Assert.StartsWith(".", f.Text)
        Cekej(Function() f.Text = "ClipBox")
        ' 200 ms is more than the 100 ms interval, so at least one reading tick runs before the
        ' list is checked.
        Threading.Thread.Sleep(200)
        Application.DoEvents()
        ' Neither the joined copy nor the right-click copy entered the history.
        Assert.Equal("b|a|...|...", Texty())
    End Sub

    <Fact>
    Public Sub VypnuteCteni_TextZkopirovanyMezitimSePreskoci()
        Zkopiruj("a")
        f.mnuCtení.PerformClick()
        ' A text copied while reading is off is skipped even after reading resumes; only the next
        ' copy is added.
        Clipboard.SetText("během pauzy")
        Threading.Thread.Sleep(200)
        Application.DoEvents()
        f.mnuCtení.PerformClick()
        Threading.Thread.Sleep(200)
        Application.DoEvents()
        Assert.Equal("a|...|...|...", Texty())
        Zkopiruj("po pauze")
        Assert.Equal("po pauze|a|...|...", Texty())
    End Sub

    <Fact>
    Public Sub Oznacit_Odznacit_Smazat()
        Zkopiruj("a")
        Zkopiruj("b")
        f.mnuVseOznacit.PerformClick()
        Assert.Equal("+b|+a|...|...", Texty())
        f.mnuVseOdznacit.PerformClick()
        Assert.Equal("b|a|...|...", Texty())
        f.ListBox.Items(1).Selected = True
        ' Deleting the selected item leaves a free "..." place instead.
        f.mnuSmazVyber.PerformClick()
        Assert.Equal("b|...|...|...", Texty())
        f.mnuVseSmaz.PerformClick()
        Assert.Equal("...|...|...|...", Texty())
    End Sub

    <Fact>
    Public Sub RychlostCteni_NejmeneSto_SpatnyVstupNicNemeni()
        ' 50 is raised to the 100 ms minimum and saved, while a non-number leaves both the
        ' interval and the menu text unchanged.
        Odpovez(Zadej("50"))
        f.mnuRychlost.PerformClick()
        Assert.Equal(100, f.Timer.Interval)
        Assert.Equal("100", GetSetting("Obrotia", "ClipBox", "Interval"))
        Odpovez(Zadej("rychle"))
        f.mnuRychlost.PerformClick()
        Assert.Equal(100, f.Timer.Interval)
        Assert.Equal("Rychlost čtení 100 ms", f.mnuRychlost.Text)
    End Sub

End Class
