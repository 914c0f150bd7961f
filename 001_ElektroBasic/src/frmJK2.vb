Public Class frmJK2

    Private Sub frmJK2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vypocti()
    End Sub

    Private Sub vstup_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMat.TextChanged, txtIz.TextChanged, txtPZV.TextChanged, txtPR.TextChanged, cmbPR.TextChanged, cmbTO.TextChanged, cmbDruh.TextChanged
        ' The designer sets the texts before the form exists; JK2 reads this form through its
        ' default instance, so nothing is computed until the handle is there.
        If IsHandleCreated Then vypocti()
    End Sub

    Private Sub vypocti()
        On Error GoTo lblError
        Dim iz, k, jmenovity As Single
        Dim tabulka As String
        lblIz.Text = ""
        lblIn.Text = ""
        ' Iz (A) for PVC, reference method C, 30 °C, in the order of the cmbPR sections; the key is
        ' material and loaded conductors. Al starts at 2,5 mm², so "-" stands for 1,5.
        Select Case txtMat.Text & txtPZV.Text
            Case "11"
                tabulka = "19,5 27 36 46 63 85 112 138 168 213 258 299 344 392 461"
            Case "12"
                tabulka = "17,5 24 32 41 57 76 96 119 144 184 223 259 299 341 403"
            Case "21"
                tabulka = "- 21 28 36 49 66 83 103 125 160 195 226 261 298 352"
            Case "22"
                tabulka = "- 18,5 25 32 44 59 73 90 110 140 170 197 227 259 305"
            Case Else
                Exit Sub
        End Select
        ' A section outside the list or "-" throws here and the handler leaves both labels empty.
        iz = CSng(Split(tabulka)(cmbPR.Items.IndexOf(cmbPR.Text)))
        lblIz.Text = iz

        ' Each kind of element has its own conversion factor k from JK2.
        Select Case cmbDruh.Text
            Case "Jistič"
                PJPIJIT2() : k = pubPJPIJIT
            Case "Výkonový jistič"
                PJPvykon2() : k = pubPJPvykon
            Case "Motorový spouštěč"
                PJPMS2() : k = pubPJPMS
            Case "Pojistka gG"
                PJPKgG2() : k = pubPJPKgG
            Case "Pojistka gF"
                PJPKgF2() : k = pubPJPKgF
            Case "Pojistka gF1"
                PJPKgF12() : k = pubPJPKgF1
            Case "Závitová pojistka E27/E33"
                PJPKE27332() : k = pubPJPKE2733
            Case "Závitová pojistka E27/E33 ZP"
                PJPKE2733ZP2() : k = pubPJPKE2733
            Case Else
                Exit Sub
        End Select
        If cmbDruh.Text = "Pojistka gG" Then PJPTeploG2() Else PJPTeplo2()

        ' The element gets the biggest rating not above Iz · k · (1 − temperature correction).
        ' Example: Cu, three loaded, 2,5 mm², Jistič at 30 °C: 24 · 0.92 = 22.08 A gives 20 A.
        For Each jmenovity In New Single() {2, 4, 6, 8, 10, 12, 16, 20, 25, 32, 40, 50, 63, 80, 100, 125, 160, 200, 225, 250, 315}
            If jmenovity <= iz * k * (1 - pubPJPTeplo) Then lblIn.Text = "In = " & jmenovity & " A"
        Next
        Exit Sub
lblError:
        lblIz.Text = ""
        lblIn.Text = ""
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' frmpruvodce parses these forms: "In = 20 A" and "Cu 2,5".
        If lblIn.Text <> "" Then
            pubJKin = lblIn.Text
            pubJKprvek = cmbDruh.Text
            pubJKkabelSmall = IIf(txtMat.Text = "1", "Cu", "Al") & " " & cmbPR.Text
            pubJKkabel = pubJKkabelSmall & " mm², izolace " & IIf(txtIz.Text = "1", "PVC", "pryž") & ", zatížené vodiče: " & _
                IIf(txtPZV.Text = "1", "2", "3") & ", Iz = " & lblIz.Text & " A, teplota okolí " & cmbTO.Text & " °C"
        End If
        Close()
    End Sub

End Class
