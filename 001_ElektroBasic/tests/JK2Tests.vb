''' <summary>
''' frmJK2's rules, on the default instance that JK2 reads, as frmpruvodce opens it.
''' </summary>
Public Class JK2Tests

    Private Shared Function Dialog(ByVal material As String, ByVal vodice As String, ByVal prurez As String, ByVal druh As String, ByVal teplota As String) As frmJK2
        Dim f As frmJK2 = Global.ElektroBasic.My.MyProject.Forms.frmJK2
        f.Show()
        f.txtMat.Text = material : f.txtIz.Text = "1" : f.txtPZV.Text = vodice : f.txtPR.Text = "3"
        f.cmbPR.Text = prurez : f.cmbTO.Text = teplota : f.cmbDruh.Text = druh
        Return f
    End Function

    <Fact>
    Public Sub IzZTabulky_PodleMaterialuVodicuAPrurezu()
        Assert.Equal("24", Dialog("1", "2", "2,5", "Jistič", "30").lblIz.Text)
        Assert.Equal("19,5", Dialog("1", "1", "1,5", "Jistič", "30").lblIz.Text)
        Assert.Equal("66", Dialog("2", "1", "16", "Jistič", "30").lblIz.Text)
        Assert.Equal("305", Dialog("2", "2", "240", "Jistič", "30").lblIz.Text)
        ' Aluminium has no 1,5 mm² row, and an unknown code gives nothing.
        Assert.Equal("", Dialog("2", "2", "1,5", "Jistič", "30").lblIz.Text)
        Assert.Equal("", Dialog("3", "2", "2,5", "Jistič", "30").lblIn.Text)
        Global.ElektroBasic.My.MyProject.Forms.frmJK2.Close()
    End Sub

    <Fact>
    Public Sub DruhATeplota_MeniIn()
        ' Iz 24: Jistič 0,92 gives 22,08 A, Motorový spouštěč of variant 3 0,8 gives 19,2 A.
        Assert.Equal("In = 20 A", Dialog("1", "2", "2,5", "Jistič", "30").lblIn.Text)
        Assert.Equal("In = 16 A", Dialog("1", "2", "2,5", "Motorový spouštěč", "30").lblIn.Text)
        ' Iz 119 with gG's 0,87 and Jistič's 0,97: at 55 °C gG loses 25 %, the others 12,5 %;
        ' at 10 °C Iz 41 gains 8 %.
        Assert.Equal("In = 100 A", Dialog("1", "2", "35", "Pojistka gG", "30").lblIn.Text)
        Assert.Equal("In = 63 A", Dialog("1", "2", "35", "Pojistka gG", "55").lblIn.Text)
        Assert.Equal("In = 100 A", Dialog("1", "2", "35", "Jistič", "55").lblIn.Text)
        Assert.Equal("In = 40 A", Dialog("1", "2", "6", "Jistič", "10").lblIn.Text)
        Global.ElektroBasic.My.MyProject.Forms.frmJK2.Close()
    End Sub

    <Fact>
    Public Sub OK_PredaHodnotyVeTvaruProPruvodce()
        pubJKin = "" : pubJKkabelSmall = ""
        Dim f As frmJK2 = Dialog("2", "2", "16", "Pojistka gF", "30")
        f.btnOK.PerformClick()
        Assert.Equal("In = 50 A", pubJKin)
        Assert.Equal("Al 16", pubJKkabelSmall)
        Assert.Equal("Pojistka gF", pubJKprvek)
        Assert.Equal("Al 16 mm², izolace PVC, zatížené vodiče: 3, Iz = 59 A, teplota okolí 30 °C", pubJKkabel)
    End Sub

End Class
