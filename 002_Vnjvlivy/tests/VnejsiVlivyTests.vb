''' <summary>
''' The tree and the clipboard copy of a viewer, with the suite's VVQ pointing at this part's
''' folder. The same file serves 002 and 004: both trees start with AA1 under "Teplota okolí - AA".
''' </summary>
Public Class VnejsiVlivyTests

    <Fact>
    Public Sub VyberKodu_NacteText_SkupinaVycisti_OdchodKopirujeVyber()
        Dim cast As New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until IO.Directory.Exists(IO.Path.Combine(cast.FullName, "Data"))
            cast = cast.Parent
        Loop
        SaveSetting("Obrotia", "Apl", "VVQ", cast.FullName)
        Using f As New frmČSN3
            f.Show()
            Dim skupina As TreeNode = f.Strom.Nodes(0).Nodes(0)
            f.Strom.SelectedNode = skupina.Nodes(0)
            Assert.Equal("AA1" & vbLf & "Teplota okolí - AA", f.RTFbox.Text.Trim())
            Assert.Equal("AA1", GetSetting("VVQ", "csn3", "Výběr"))
            Dim odchod As Reflection.MethodInfo = GetType(Form).GetMethod("OnDeactivate", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            f.RTFbox.Select(0, 3)
            odchod.Invoke(f, {EventArgs.Empty})
            Assert.Equal("AA1", Clipboard.GetText())
            ' With nothing selected the clipboard keeps what was copied elsewhere.
            f.RTFbox.Select(0, 0)
            Clipboard.SetText("jinde")
            odchod.Invoke(f, {EventArgs.Empty})
            Assert.Equal("jinde", Clipboard.GetText())
            f.Strom.SelectedNode = skupina
            Assert.Equal("", f.RTFbox.Text)
            Assert.Equal("x", GetSetting("VVQ", "csn3", "Výběr"))
        End Using
    End Sub

End Class
