''' <summary>
''' Computes correction factors for cable and protective-element sizing from the fields of frmJK2,
''' and each sub stores one factor in a module-level Single for later code to read. Most subs build
''' a three-character key from txtMat, txtIz and txtPZV to pick a row, then refine it with numeric
''' thresholds on cmbPR, txtPR or lblIz. No sub depends on another's result, but PJPTeplo2 and
''' PJPTeploG2 both write pubPJPTeplo, and PJPKE27332 and PJPKE2733ZP2 both write pubPJPKE2733, so
''' whichever runs last wins. On any runtime error a sub shows the error number and leaves its
''' factor at whatever value was last assigned.
''' </summary>
Module JK2

    ' Conversion factors of the protective element, set by the subs below from frmJK2's fields.
    Public pubPJPTeplo, pubPJPKgG, pubPJPKgF1, pubPJPKgF, pubPJPKE2733, pubPJPMS, pubPJPvykon, pubPJPIJIT As Single
    ' What frmJK2 hands back to frmpruvodce.
    Public pubJKkabel, pubJKin, pubJKprvek, pubJKkabelSmall As String

    ''' <summary>
    ''' Maps the temperature combo text to an additive correction in steps of 0.025. Only the exact
    ''' strings "10" to "55" in steps of 5 match; any other text leaves pubPJPTeplo at its previous
    ''' value. For example, "40" gives 0.05.
    ''' </summary>
    Public Sub PJPTeplo2()
        On Error GoTo Err_PJP
1:
        If frmJK2.cmbTO.Text = "10" Then pubPJPTeplo = -0.08
        If frmJK2.cmbTO.Text = "15" Then pubPJPTeplo = -0.065
        If frmJK2.cmbTO.Text = "20" Then pubPJPTeplo = -0.05
        If frmJK2.cmbTO.Text = "25" Then pubPJPTeplo = -0.025
        If frmJK2.cmbTO.Text = "30" Then pubPJPTeplo = 0
        If frmJK2.cmbTO.Text = "35" Then pubPJPTeplo = 0.025
        If frmJK2.cmbTO.Text = "40" Then pubPJPTeplo = 0.05
        If frmJK2.cmbTO.Text = "45" Then pubPJPTeplo = 0.075
        If frmJK2.cmbTO.Text = "50" Then pubPJPTeplo = 0.1
        If frmJK2.cmbTO.Text = "55" Then pubPJPTeplo = 0.125
        Exit Sub
Err_PJP:
2:
        MsgBox("Došlo k neočekávané chybě č. " & Err.Number, vbCritical, "Chyba")
    End Sub

    ''' <summary>
    ''' Uses the same keys as PJPTeplo2 and the same values up to "30", but above 30 the step
    ''' doubles to 0.05, so "40" gives 0.1 instead of 0.05.
    ''' </summary>
    Public Sub PJPTeploG2()
        On Error GoTo Err_PJP
1:
        If frmJK2.cmbTO.Text = "10" Then pubPJPTeplo = -0.08
        If frmJK2.cmbTO.Text = "15" Then pubPJPTeplo = -0.065
        If frmJK2.cmbTO.Text = "20" Then pubPJPTeplo = -0.05
        If frmJK2.cmbTO.Text = "25" Then pubPJPTeplo = -0.025
        If frmJK2.cmbTO.Text = "30" Then pubPJPTeplo = 0
        If frmJK2.cmbTO.Text = "35" Then pubPJPTeplo = 0.05
        If frmJK2.cmbTO.Text = "40" Then pubPJPTeplo = 0.1
        If frmJK2.cmbTO.Text = "45" Then pubPJPTeplo = 0.15
        If frmJK2.cmbTO.Text = "50" Then pubPJPTeplo = 0.2
        If frmJK2.cmbTO.Text = "55" Then pubPJPTeplo = 0.25
        Exit Sub
Err_PJP:
2:
        MsgBox("Došlo k neočekávané chybě č. " & Err.Number, vbCritical, "Chyba")
    End Sub

    Public Sub PJPKgG2()
        On Error GoTo Err_PJP
1:
        Dim pom As String
2:
        ' The key is a plain concatenation. For example, "1", "1" and "2" give "112"; an empty
        ' field or a field with more than one character produces a key no Case matches, so it
        ' falls to Case Else.
        pom = frmJK2.txtMat.Text & frmJK2.txtIz.Text & frmJK2.txtPZV.Text
3:
        Select Case pom
            Case "111"
4:
                pubPJPKgG = 0.79
5:
            Case "112"
6:
                pubPJPKgG = 0.81
7:

                ' Multiplying by 1 forces numeric conversion; non-numeric text raises an error,
                ' which leaves 0.81 assigned. The thresholds are tested in ascending order so the
                ' higher one overrides: 150 gives 0.9, and 50 gives 0.87.
                If frmJK2.cmbPR.Text * 1 > 12 Then pubPJPKgG = 0.87
8:
                If frmJK2.cmbPR.Text * 1 > 100 Then pubPJPKgG = 0.9
9:
            Case "211"
10:
                pubPJPKgG = 0.8
11:
            Case "212"
12:
                pubPJPKgG = 0.81
13:
                If frmJK2.cmbPR.Text * 1 > 20 Then pubPJPKgG = 0.88
14:
            Case Else
15:
                ' For any unlisted key the user chooses a group. Yes fixes the factor at 1 and
                ' exits; No falls through to the txtPR test below.
                If MsgBoxResult.Yes = MsgBox("CGAZ, CGBG, CGNU, CGDU, nebo CGEU - odpovězte ANO" & vbCr & _
                    "CGGU, CGSG, CGSU, CGTG, nebo CGTU - odpovězte NE" & vbCr & "(Výpočet neplatí pro CGLG)", vbQuestion + vbYesNo, "Dotaz") Then
16:
                    pubPJPKgG = 1
17:
                    Exit Sub
18:
                End If
19:
                ' This branch reads txtPR, not cmbPR. For example, 2.5 gives 0.94 and 3.5 gives 1.
                If frmJK2.txtPR.Text * 1 < 3.5 Then pubPJPKgG = 0.94 Else pubPJPKgG = 1
        End Select


        Exit Sub
Err_PJP:
20:
        MsgBox("Došlo k neočekávané chybě č. " & Err.Number, vbCritical, "Chyba")
    End Sub


    ''' <summary>
    ''' Follows the same key scheme as PJPKgG2 with its own thresholds, but an unlisted key gives 1
    ''' without asking the user.
    ''' </summary>
    Public Sub PJPKgF12()
        On Error GoTo Err_PJP
1:
        Dim pom As String
2:
        pom = frmJK2.txtMat.Text & frmJK2.txtIz.Text & frmJK2.txtPZV.Text
3:
        Select Case pom
            Case "111"
4:
                pubPJPKgF1 = 0.89
5:
            Case "112"
6:
                pubPJPKgF1 = 0.91
7:
                ' For example, cmbPR 50 gives 0.95 and 120 gives 1.
                If frmJK2.cmbPR.Text * 1 > 30 Then pubPJPKgF1 = 0.95
8:
                If frmJK2.cmbPR.Text * 1 > 100 Then pubPJPKgF1 = 1
9:
            Case "211"
10:
                pubPJPKgF1 = 0.9
11:
            Case "212"
12:
                pubPJPKgF1 = 0.91
13:
                If frmJK2.cmbPR.Text * 1 > 40 Then pubPJPKgF1 = 0.95
14:
                If frmJK2.cmbPR.Text * 1 > 160 Then pubPJPKgF1 = 1
15:
            Case Else
16:
                pubPJPKgF1 = 1
        End Select
        Exit Sub
Err_PJP:
17:
        MsgBox("Došlo k neočekávané chybě č. " & Err.Number, vbCritical, "Chyba")
    End Sub

    ''' <summary>
    ''' Follows the same key scheme as PJPKgF12, with thresholds of 80/100 for "112" and 60/160 for
    ''' "212".
    ''' </summary>
    Public Sub PJPKgF2()
        On Error GoTo Err_PJP
1:
        Dim pom As String
2:
        pom = frmJK2.txtMat.Text & frmJK2.txtIz.Text & frmJK2.txtPZV.Text
3:
        Select Case pom
            Case "111"
4:
                pubPJPKgF = 0.88
5:
            Case "112"
6:
                pubPJPKgF = 0.9
7:
                If frmJK2.cmbPR.Text * 1 > 80 Then pubPJPKgF = 0.96
8:
                If frmJK2.cmbPR.Text * 1 > 100 Then pubPJPKgF = 1
9:
            Case "211"
10:
                pubPJPKgF = 0.9
11:
            Case "212"
12:
                pubPJPKgF = 0.88
13:
                If frmJK2.cmbPR.Text * 1 > 60 Then pubPJPKgF = 0.94
14:
                If frmJK2.cmbPR.Text * 1 > 160 Then pubPJPKgF = 1
15:
            Case Else
16:
                pubPJPKgF = 1
        End Select
        Exit Sub
Err_PJP:
17:
        MsgBox("Došlo k neočekávané chybě č. " & Err.Number, vbCritical, "Chyba")
    End Sub
    ''' <summary>
    ''' All four listed keys give 0.92; any other key gives 1.
    ''' </summary>
    Public Sub PJPKE27332()
        On Error GoTo Err_PJP
1:
        Dim pom As String
2:
        pom = frmJK2.txtMat.Text & frmJK2.txtIz.Text & frmJK2.txtPZV.Text
3:
        Select Case pom
            Case "111"
4:
                pubPJPKE2733 = 0.92
5:
            Case "112"
6:
                pubPJPKE2733 = 0.92
7:
            Case "211"
8:
                pubPJPKE2733 = 0.92
9:
            Case "212"
10:
                pubPJPKE2733 = 0.92
11:
            Case Else
12:
                pubPJPKE2733 = 1
        End Select
        Exit Sub
Err_PJP:
13:
        MsgBox("Došlo k neočekávané chybě č. " & Err.Number, vbCritical, "Chyba")
    End Sub

    Public Sub PJPKE2733ZP2()
        On Error GoTo Err_PJP
1:
        Dim pom As String
2:
        pom = frmJK2.txtMat.Text & frmJK2.txtIz.Text & frmJK2.txtPZV.Text
3:
        Select Case pom
            Case "111"
4:
                pubPJPKE2733 = 0.8
5:
            Case "112"
6:
                pubPJPKE2733 = 0.8
7:
            Case "211"
8:
                pubPJPKE2733 = 0.8
9:
            Case "212"
10:
                pubPJPKE2733 = 0.8
11:
            Case Else
12:
                pubPJPKE2733 = 0.87
        End Select
        ' Scales whichever branch was taken. For example, key "111" with lblIz 40 gives 0.8 ×
        ' 1.125 = 0.9, and an unlisted key gives 0.87 × 1.125 ≈ 0.979. Non-numeric lblIz raises an
        ' error here, so the unscaled value stays.
        If frmJK2.lblIz.Text * 1 >= 37 Then pubPJPKE2733 = pubPJPKE2733 * 1.125
        Exit Sub
Err_PJP:
13:
        MsgBox("Došlo k neočekávané chybě č. " & Err.Number, vbCritical, "Chyba")
    End Sub
    ''' <summary>
    ''' Compares strings exactly: "1" and "2" give 0.7, "3" gives 0.8, and anything else, including
    ''' "" or " 1", gives 1.
    ''' </summary>
    Public Sub PJPMS2()
        On Error GoTo Err_PJP
        'pouze do 12/kV
        If frmJK2.txtPR.Text = "1" Then
            pubPJPMS = 0.7
        ElseIf frmJK2.txtPR.Text = "2" Then
            pubPJPMS = 0.7
        ElseIf frmJK2.txtPR.Text = "3" Then
            pubPJPMS = 0.8
        Else
            pubPJPMS = 1
        End If
        Exit Sub
Err_PJP:
        MsgBox("Došlo k neočekávané chybě č. " & Err.Number, vbCritical, "Chyba")
    End Sub

    ''' <summary>
    ''' Every value from "1" to "5" gives 0.9; all other text gives 1.
    ''' </summary>
    Public Sub PJPvykon2()
        On Error GoTo Err_PJP
2:
        If frmJK2.txtPR.Text = "1" Then
            pubPJPvykon = 0.9
3:
        ElseIf frmJK2.txtPR.Text = "2" Then
4:
            pubPJPvykon = 0.9
5:
        ElseIf frmJK2.txtPR.Text = "3" Then
6:
            pubPJPvykon = 0.9
7:
        ElseIf frmJK2.txtPR.Text = "4" Then
8:
            pubPJPvykon = 0.9
9:
        ElseIf frmJK2.txtPR.Text = "5" Then
10:
            pubPJPvykon = 0.9
11:
        Else
12:
            pubPJPvykon = 1
13:
        End If
        Exit Sub
Err_PJP:
14:
        MsgBox("Došlo k neočekávané chybě č. " & Err.Number, vbCritical, "Chyba")
    End Sub
    Public Sub PJPIJIT2()
        On Error GoTo Err_PJP
3:
        ' An insulation key of "1" selects the lower pair. Reaching 50 on lblIz raises each value:
        ' "1" with 60 gives 0.97, and "2" with 30 gives 0.95.
        Select Case frmJK2.txtIz.Text
            Case "1"
4:
                pubPJPIJIT = 0.92
5:
                If frmJK2.lblIz.Text * 1 >= 50 Then pubPJPIJIT = 0.97
            Case Else
7:
                pubPJPIJIT = 0.95
8:
                If frmJK2.lblIz.Text * 1 >= 50 Then pubPJPIJIT = 1
        End Select
        Exit Sub
Err_PJP:
9:
        MsgBox("Došlo k neočekávané chybě č. " & Err.Number, vbCritical, "Chyba")
    End Sub

End Module
