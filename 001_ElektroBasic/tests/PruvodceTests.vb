''' <summary>
''' The cable wizard, with frmJK2 opened by it, as a user walks it.
''' </summary>
Public Class PruvodceTests

    Public Sub New()
        Nainstaluj()
    End Sub

    ''' <summary>
    ''' The element files and the sheet template come from the installer stand-in, in the folder
    ''' the program runs in.
    ''' </summary>
    Friend Shared Sub Nainstaluj()
        Dim koren As New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until IO.Directory.Exists(IO.Path.Combine(koren.FullName, "stubs"))
            koren = koren.Parent
        Loop
        Dim skript As String = IO.Path.Combine(koren.FullName, "stubs", "install-elektrobasic.sh")
        Process.Start(New ProcessStartInfo("sh", """" & skript & """") With {.UseShellExecute = False}).WaitForExit()
    End Sub

    ''' <summary>Fills frmJK2 as a user does and confirms it with OK.</summary>
    Private Shared Function Prvek(ByVal material As String, ByVal vodice As String, ByVal prurez As String) As Action(Of Form)
        Return Sub(f)
                   Dim jk As frmJK2 = DirectCast(f, frmJK2)
                   jk.txtMat.Text = material : jk.txtIz.Text = "1" : jk.txtPZV.Text = vodice
                   jk.cmbPR.Text = prurez : jk.cmbTO.Text = "30" : jk.txtPR.Text = "1" : jk.cmbDruh.Text = "Jistič"
                   jk.btnOK.PerformClick()
               End Sub
    End Function

    ''' <summary>Types the file's full name into the file dialog and opens it.</summary>
    Private Shared Function Soubor(ByVal nazev As String) As Action(Of Form)
        Return VyberSoubor(IO.Path.GetFullPath("c:\MIBEVEL\ElektroBasic\Data") & "/Prvky/" & nazev)
    End Function

    ''' <summary>Steps 1 to 6: power, cosφ 0,85, the general element, cable, length, Zs0 0,2, 0,4 s.</summary>
    Private Shared Function DoKroku7(ByVal vykon As String, ByVal prvekObecne As Action(Of Form), ByVal kabel As String, ByVal delka As String) As frmpruvodce
        Dim f As New frmpruvodce
        f.Show()
        f.txtP.Text = vykon : Klavesa(f.txtP)
        f.txtCosFi.Text = "0,85" : Klavesa(f.txtCosFi)
        Odpovez(prvekObecne)
        f.btnJK.PerformClick()
        If f.pubKROK < 4 Then Return f
        f.cmbKabel.SelectedItem = kabel
        f.txtM.Text = delka : Klavesa(f.txtM)
        f.txtZs0.Text = "0,2" : Klavesa(f.txtZs0)
        Fokus(f.cmbCas)
        Return f
    End Function

    <Fact>
    Public Sub Pruvodce_OdVykonuPoHOTOVO_SouhrnVeSchrance()
        Using f As frmpruvodce = DoKroku7("7,5", Prvek("1", "2", "2,5"), "CYKY 4 x 2,5", "50")
            Assert.Equal("12,74", f.lblI.Text)
            Assert.Equal("Cu 2,5", f.lblKabel.Text)
            Assert.Equal("Jistič   In = 20 A", f.lblPrvekObec.Text)
            Assert.Equal("1,094", f.lblZs.Text)
            Assert.Equal(7, f.pubKROK)
            Odpovez(Soubor("Jistič B 16"), Zavri)
            Klik(f.picVyber)
            Assert.Equal("2,300", f.lblZs1.Text)
            Assert.True(f.PanelOK.Visible)
            Dim souhrn As String = Clipboard.GetText()
            Assert.Contains("Jisticí prvek (obecně): Jistič   In = 20 A", souhrn)
            Assert.Contains("Jistič B 16", souhrn)
            Assert.Contains("Konkrétně: 1 x CYKY 4 x 2,5     délka: 50 m", souhrn)
            Assert.Contains("Zs: 1,094 Ω", souhrn)
        End Using
    End Sub

    <Fact>
    Public Sub Pruvodce_NastavitelnyPrvek_IrNasobiVypinaciProudy()
        Using f As frmpruvodce = DoKroku7("7,5", Prvek("1", "2", "16"), "CYKY 4 x 16", "50")
            Odpovez(Soubor("Výkonový jistič 63"), Zadej("50"))
            Klik(f.picVyber)
            Assert.Equal("Ir = 50 A", f.lblIr.Text)
            Assert.Equal("500", f.lblProud04.Text)
            Assert.Equal("0,368", f.lblZs1.Text)
            Assert.True(f.PanelOK.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Pruvodce_Varovani()
        ' A general element weaker than the current keeps the wizard at step 3.
        Using f As frmpruvodce = DoKroku7("15", Prvek("1", "2", "2,5"), "CYKY 4 x 2,5", "50")
            Assert.True(f.picPozor1.Visible)
            Assert.Equal(3, f.pubKROK)
        End Using
        ' A cable smaller than, or of another material than, the one of the general element.
        Using f As frmpruvodce = DoKroku7("7,5", Prvek("1", "2", "2,5"), "CYKY 4 x 1,5", "50")
            Assert.True(f.picPozor2.Visible)
            Assert.False(f.picVyber.Visible)
        End Using
        Using f As frmpruvodce = DoKroku7("7,5", Prvek("2", "2", "16"), "CYKY 4 x 16", "50")
            Assert.True(f.picPozor2.Visible)
        End Using
        ' Zs above the element's Zs max, and a concrete element weaker than the current.
        Using f As frmpruvodce = DoKroku7("7,5", Prvek("1", "2", "2,5"), "CYKY 4 x 2,5", "500")
            Odpovez(Soubor("Jistič B 16"), Zavri)
            Klik(f.picVyber)
            Assert.True(f.picPozor5.Visible)
            Assert.False(f.PanelOK.Visible)
        End Using
        Using f As frmpruvodce = DoKroku7("10", Prvek("1", "2", "4"), "CYKY 4 x 4", "50")
            Odpovez(Soubor("Jistič B 16"), Zavri)
            Klik(f.picVyber)
            Assert.True(f.picPozor4.Visible)
            Assert.False(f.PanelOK.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Pruvodce_DialogZavrenyBezOK_ZustavaNaKroku3()
        Using f As frmpruvodce = DoKroku7("7,5", Zavri, "CYKY 4 x 2,5", "50")
            Assert.Equal(3, f.pubKROK)
            Assert.Equal("", f.lblKabel.Text)
        End Using
    End Sub

End Class
