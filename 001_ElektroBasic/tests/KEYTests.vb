''' <summary>
''' The licence check's file test, the one rule of it reached without a message box or the end.
''' </summary>
Public Class KEYTests

    <Fact>
    Public Sub FileEx_JenProExistujiciSoubor()
        Dim soubor As String = IO.Path.GetTempFileName()
        Assert.Equal(1, FileEx(soubor))
        IO.File.Delete(soubor)
        Assert.Equal(0, FileEx(soubor))
    End Sub

End Class
