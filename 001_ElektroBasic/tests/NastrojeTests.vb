''' <summary>
''' The three tool windows, each started as the program shows it.
''' </summary>
Public Class NastrojeTests

    <Fact>
    Public Sub Kompenzace_ZKVArANapeti_ProudVodicAPojistka()
        ' Each calculation is started by a key event on txtV, so the test sets both texts first
        ' and then raises KeyPress and KeyUp, as typing the voltage would.
        Using f As New frmKompenzace
            f.Show()
            f.txtKVAr.Text = "10"
            f.txtV.Text = "400"
            Klavesa(f.txtV)
            ' Cekej pumps messages for up to five seconds, so this waits until the fuse label,
            ' checked last below, has been filled.
            Cekej(Function() f.lblPojistka.Text <> "")
            Assert.Equal("Proud: 14,7 A", f.lblProud.Text)
            Assert.Equal("Slaněný Cu vodič: 4 mm2", f.lblVodic.Text)
            Assert.Equal("Pojistka gG-gL: 25 A", f.lblPojistka.Text)
            ' Above 130 A no conductor is given, only the fuse.
            f.txtKVAr.Text = "100"
            Klavesa(f.txtV)
            Cekej(Function() f.lblVodic.Text = "")
            Assert.Equal("Pojistka gG-gL: 250 A", f.lblPojistka.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Kompenzace_NovyOtevritUlozit_PraceSeNeztrati()
        ' The installer script puts the sheet template in the folder that Nový copies from.
        PruvodceTests.Nainstaluj()
        Dim prace As String = IO.Path.GetFullPath("kompenzace práce.xls")
        Dim druhy As String = IO.Path.GetFullPath("kompenzace druhý.xls")
        ' Deleting both files first means the xml check below can only pass on a file that Nový
        ' has just written.
        IO.File.Delete(prace) : IO.File.Delete(druhy)
        Using f As New frmKompenzace
            f.Show()
            ' Odpovez must be queued before the click, because its timer only ticks inside the
            ' modal dialog's own message loop.
            Odpovez(VyberSoubor(prace))
            Klik(f.picNovy)
            Assert.StartsWith("<?xml", IO.File.ReadAllText(prace))
            ' This marker shows whether a later cancelled Nový overwrote the file.
            IO.File.WriteAllText(prace, "práce")
            ' Nový cancelled does not copy the template over the earlier file.
            Odpovez(Zavri)
            Klik(f.picNovy)
            Assert.Equal("práce", IO.File.ReadAllText(prace))
            ' Otevřít cancelled does not load the earlier opened file again.
            Odpovez(VyberSoubor(prace))
            Klik(f.picOtevri)
            ' Nový to the second file makes that file the known one, so the cancelled Otevřít
            ' below must leave it in the title.
            Odpovez(VyberSoubor(druhy))
            Klik(f.picNovy)
            Odpovez(Zavri)
            Klik(f.picOtevri)
            Assert.Equal("Kompenzace - " & druhy, f.Text)
        End Using
        ' Uložit with no file known does not report the sheet saved.
        Using f As New frmKompenzace
            f.Show()
            ' Titulek is cleared so that only a box closed during this click can set it to Chyba.
            Titulek = ""
            Odpovez(Zavri)
            Klik(f.picUloz)
            Assert.Equal("Chyba", Titulek)
        End Using
    End Sub

    <Fact>
    Public Sub Ucinnost_KazdyRadekDopocitaPrazdnePole()
        Using f As New frmUcinnost
            f.Show()
            ' Each row gets two of its three fields and must fill the third with two decimals: 10
            ' and 85 give 8,50, 8,5 and 85 give 10,00, 10 and 8,5 give 85,00.
            f.p1.Text = "10" : f.u1.Text = "85"
            f.v2.Text = "8,5" : f.u2.Text = "85"
            f.p3.Text = "10" : f.v3.Text = "8,5"
            Assert.Equal("8,50", f.v1.Text)
            Assert.Equal("10,00", f.p2.Text)
            Assert.Equal("85,00", f.u3.Text)
            f.u1.Text = "x"
            Assert.Equal("", f.v1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NavrhJimace_TridaAVyska_UhelPolomerAZXOstatni()
        Using f As New frmOP
            f.Show()
            f.cmbTrida2.Text = "Třída LPS I"
            f.txtH12.Text = "10,5"
            f.txtX21.Text = "2"
            ' The wait ends only when the last result is neither the placeholder "-" nor empty.
            Cekej(Function() f.lblW21.Text <> "-" AndAlso f.lblW21.Text <> "")
            Assert.Equal("44", f.lblAlfa2.Text)
            Assert.Equal("10,14", f.lblR2.Text)
            Assert.Equal("2,07", f.lblY21.Text)
            Assert.Equal("8,43", f.lblZ21.Text)
            Assert.Equal("8,14", f.lblW21.Text)
            ' A height above the class limit leaves every result blank.
            f.txtH12.Text = "21"
            Cekej(Function() f.lblAlfa2.Text = "")
            Assert.Equal("", f.lblR2.Text)
            Assert.Equal("", f.lblW21.Text)
        End Using
    End Sub

End Class
