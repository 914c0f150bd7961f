''' <summary>
''' Walks the user through sizing a three-phase motor feeder as a wizard of seven steps. The steps
''' are power and cos φ to current, a protective element and cable from the frmJK2 dialog, the
''' actual cable with its length, the upstream Zs0, a disconnection time, and a concrete protective
''' element read from a data file. Control events call Krok1 to Krok7. Each Krok hides every later
''' step with its zhasni routine, checks its own input, and reveals the next step with rozni. Steps
''' pass values through label texts and the shared pubJK variables, and the kontrola routines turn
''' mismatches into warning icons that block progress. When no warning is shown, the form shows the
''' finished panel and copies a text summary to the clipboard.
''' </summary>
Public Class frmpruvodce

#Region "Pohyb"


    ''' <summary>
    ''' Holds the current wizard step, 1 to 7. Each Krok routine assigns it; nothing in this class
    ''' reads it.
    ''' </summary>
    Public pubKROK As Integer

    Private Sub TimStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimStart.Tick
        ' The timer fires once: it disables itself first, then restores and focuses the window.
        TimStart.Enabled = False
        Me.WindowState = FormWindowState.Normal
        Me.Focus()
    End Sub

#End Region

    ''' <summary>
    ''' Clears the shared result variables and opens frmJK2 modally, then reads those variables back
    ''' once the dialog closes. The result counts only when pubJKin is longer than four characters.
    ''' Otherwise lblKabel is left empty, and Krok3 uses that to stop.
    ''' </summary>
    Private Sub vypoctiJK()
        On Error GoTo lblError
        ' Clearing first keeps a result from an earlier run from passing the length test when the
        ' dialog returns without setting new values.
        pubJKkabel = "" : pubJKin = ""
        pubJKprvek = "" : pubJKkabelSmall = ""
        lblKabel.Text = ""
        frmJK2.ShowDialog()
        If Len(pubJKin) > 4 Then
            lblKabel.Text = pubJKkabelSmall
            lblPrvekObec.Text = pubJKprvek & "   " & pubJKin
            picKabel.Visible = True
        Else
            lblKabel.Text = ""
            lblPrvekObec.Text = ""
            picKabel.Visible = False
        End If
        Exit Sub
lblError:
    End Sub


    Private Sub picKabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picKabel.Click
        ' Shows the full cable description from the dialog, while lblKabel holds only the short
        ' form.
        MsgBox(pubJKkabel, vbInformation, "Vedení")
    End Sub

    Private Sub cmbKabel_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKabel.GotFocus
        ' Focusing, picking from, or typing in the cable, parallel-count or length fields reruns
        ' Krok4. The drop and Zs then follow every edit.
        Krok4()
    End Sub

    Private Sub cmbKabel_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbKabel.KeyUp
        ' Any typed key replaces the text with the default cable, so only list items, which the
        ' table in vypocetUbytku matches exactly, reach the calculation.
        cmbKabel.Text = "CYKY 4 x 1,5"
    End Sub

    Private Sub cmbKabel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKabel.SelectedIndexChanged
        Krok4()
    End Sub

    Private Sub cmbParal_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbParal.GotFocus
        Krok4()
    End Sub

    Private Sub cmbParal_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbParal.KeyUp
        ' Typing resets the parallel count to "1", the same value vypocetUbytku falls back to.
        cmbParal.Text = "1"
    End Sub

    Private Sub cmbParal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbParal.SelectedIndexChanged
        Krok4()
    End Sub

    Private Sub txtM_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtM.GotFocus
        Krok4()
    End Sub

    ''' <summary>
    ''' These click handlers are wired by their Handles clauses rather than their names. picPozorIn
    ''' handles picPozor1, picPozorKabel handles picPozor2, PicPozorZs handles picPozor5,
    ''' PicPozorPrvekA handles picPozor4 and PicPozorPrvekA2 handles picPozor3. Each explains its
    ''' warning in a message box.
    ''' </summary>
    Private Sub picPozorIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPozor1.Click
        MsgBox("Jmenovitá hodnota proudu jisticího prvku je menší než proud, který se musí po vedení přenášet!", vbExclamation, "Pozor - slabý jisticí prvek")
    End Sub

    Private Sub picPozorKabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPozor2.Click
        MsgBox("Zvolili jste kabel s menším průřezem, nebo z jiného materiálu než při přiřazování jisticího prvku!", vbExclamation, "POZOR - nevhodně zvolený kabel")
    End Sub

    Private Sub PicPozorZs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPozor5.Click
        MsgBox("Vypočtená Zs je větší, než maximální Zs pro zvolený prvek a čas!", vbExclamation, "POZOR - velká Zs")
    End Sub

    Private Sub PicPozorPrvekA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPozor4.Click
        MsgBox("Jmenovitá hodnota proudu zvoleného jisticího prvku je menší než proud, který se musí po vedení přenášet!", vbExclamation, "Pozor - slabý jisticí prvek")
    End Sub

    Private Sub PicPozorPrvekA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPozor3.Click
        MsgBox("Jmenovitá hodnota proudu zvoleného jisticího prvku je větší než proud jisticího prvku zvoleného k jištění kabelu proti přetížení!", vbExclamation, "Pozor - nevhodný jisticí prvek")
    End Sub

    Private Sub picPozor6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPozor6.Click
        MsgBox("Nastavený proud (Ir) zvoleného jisticího prvku je menší než proud, který se musí po vedení přenášet!", vbExclamation, "Pozor - slabý jisticí prvek")
    End Sub

    Private Sub imgHodnoty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHodnoty.Click
        ' Lists the four current/time pairs that Krok7 loaded from the element file, one block per
        ' disconnection time.
        MsgBox("Pro 0,2 s" & vbCr & "Vypínací proud: " & lblProud02.Text & " A" & vbCr & "Skutečný vypínací čas: " & lblCas02.Text & " s" & vbCr & vbCr & _
               "Pro 0,4 s" & vbCr & "Vypínací proud: " & lblProud04.Text & " A" & vbCr & "Skutečný vypínací čas: " & lblCas04.Text & " s" & vbCr & vbCr & _
               "Pro 0,8 s" & vbCr & "Vypínací proud: " & lblProud08.Text & " A" & vbCr & "Skutečný vypínací čas: " & lblCas08.Text & " s" & vbCr & vbCr & _
               "Pro 5 s" & vbCr & "Vypínací proud: " & lblProud5.Text & " A" & vbCr & "Skutečný vypínací čas: " & lblCas5.Text & " s", vbInformation, "Vypínací charakteristika jisticího prvku")
    End Sub


    ''' <summary>
    ''' Each rozni routine shows the controls of one step and each zhasni routine hides them. The
    ''' zhasni routines for steps 3 to 7 also hide warning icons, so going back to an earlier step
    ''' clears warnings computed from later inputs.
    ''' </summary>
    Private Sub rozni1()
        picKrok1.Visible = True
    End Sub

    Private Sub zhasni1()
        picKrok1.Visible = False
    End Sub

    Private Sub rozni2()
        txtCosFi.Enabled = True
        picKrok2.Visible = True
        lblI.Visible = True
    End Sub

    Private Sub zhasni2()
        txtCosFi.Enabled = False
        picKrok2.Visible = False
        lblI.Visible = False
    End Sub

    Private Sub rozni3()
        btnJK.Enabled = True
        PicKrok3.Visible = True
    End Sub

    ''' <summary>
    ''' Only this routine and Krok3 hide picPozor1, so the weak-element warning survives returning
    ''' to steps 4 to 7.
    ''' </summary>
    Private Sub zhasni3()
        btnJK.Enabled = False
        PicKrok3.Visible = False
        picPozor5.Visible = False
        picPozor4.Visible = False
        picPozor6.Visible = False
        picPozor3.Visible = False
        picPozor2.Visible = False
        picPozor1.Visible = False
    End Sub

    Private Sub rozni4()
        picKrok4.Visible = True
        lblKonk.Visible = True
        cmbParal.Visible = True
        lblX.Visible = True
        cmbKabel.Visible = True
        lblDelka.Visible = True
        txtM.Visible = True
        lblm.Visible = True
        lblKabel.Visible = True
        lblPrvekObec.Visible = True
        picKabel.Visible = True
    End Sub

    Private Sub zhasni4()
        picKrok4.Visible = False
        lblKonk.Visible = False
        cmbParal.Visible = False
        lblX.Visible = False
        cmbKabel.Visible = False
        lblDelka.Visible = False
        txtM.Visible = False
        lblm.Visible = False
        lblKabel.Visible = False
        lblPrvekObec.Visible = False
        picPozor5.Visible = False
        picPozor4.Visible = False
        picPozor3.Visible = False
        picPozor6.Visible = False
        picPozor2.Visible = False
        picKabel.Visible = False
    End Sub

    Private Sub rozni5()
        ' Hides the step-4 arrow as step 5 appears, because Krok4 reveals step 5 without hiding it
        ' itself.
        picKrok4.Visible = False
        picKrok5.Visible = True
        lblzs0.Visible = True
        txtZs0.Visible = True
        lblohzs.Visible = True
    End Sub

    Private Sub zhasni5()
        picKrok5.Visible = False
        lblzs0.Visible = False
        txtZs0.Visible = False
        lblohzs.Visible = False
        picPozor5.Visible = False
        picPozor4.Visible = False
        picPozor6.Visible = False
        picPozor3.Visible = False
    End Sub

    Private Sub rozni6()
        picKrok6.Visible = True
        lblcas.Visible = True
        cmbCas.Visible = True
        lblcass.Visible = True
    End Sub

    Private Sub zhasni6()
        picKrok6.Visible = False
        lblcas.Visible = False
        cmbCas.Visible = False
        lblcass.Visible = False
        picPozor5.Visible = False
        picPozor4.Visible = False
        picPozor6.Visible = False
        picPozor3.Visible = False
    End Sub

    Private Sub rozni7()
        picKrok7.Visible = True
        picVyber.Visible = True
        lblPrvek.Visible = True
        lblprvek2.Visible = True
        ' lblIr is shown only when Krok7 filled it with "Ir = value A". Anything up to six
        ' characters counts as unset.
        If Len(lblIr.Text) > 6 Then
            lblIr.Visible = True
        End If
        lblZs1.Visible = True
        lblzs2.Visible = True
        lblzs3.Visible = True
        lblzs4.Visible = True
        imgHodnoty.Visible = True
    End Sub

    Private Sub zhasni7()
        picKrok7.Visible = False
        picVyber.Visible = False
        lblPrvek.Visible = False
        lblprvek2.Visible = False
        lblIr.Visible = False
        lblZs1.Visible = False
        lblzs2.Visible = False
        lblzs3.Visible = False
        lblzs4.Visible = False
        imgHodnoty.Visible = False
        picPozor5.Visible = False
        picPozor6.Visible = False
        picPozor4.Visible = False
        picPozor3.Visible = False
    End Sub

    Private Sub rozni8()
        lblZs.Visible = True
    End Sub

    Private Sub zhasni8()
        lblZs.Visible = False
    End Sub

    Private Sub rozni9()
        lblUbytek.Visible = True
    End Sub

    Private Sub zhasni9()
        lblUbytek.Visible = False
    End Sub

    Private Sub rozni10()
        picHOTOVO.Visible = True
        lblHotovo.Visible = True
        PanelOK.Visible = True
    End Sub

    Private Sub zhasni10()
        picHOTOVO.Visible = False
        lblHotovo.Visible = False
        PanelOK.Visible = False
    End Sub

    ''' <summary>
    ''' Resets everything after step 1 first, then moves to step 2 only when the power text is
    ''' numeric.
    ''' </summary>
    Private Sub Krok1()
        pubKROK = 1
        zhasni2()
        zhasni3()
        zhasni4()
        zhasni5()
        zhasni6()
        zhasni7()
        zhasni8()
        zhasni9()
        zhasni10()
        On Error GoTo lblError
        If IsNumeric(txtP.Text) = False Then
            Exit Sub
        End If
        picKrok1.Visible = False
        rozni2()
        pubKROK = 2
        Exit Sub
lblError:
    End Sub

    Private Sub Krok2()
        pubKROK = 2
        zhasni3()
        zhasni4()
        zhasni5()
        zhasni6()
        zhasni7()
        zhasni8()
        zhasni9()
        zhasni10()
        On Error GoTo lblError
        If IsNumeric(txtCosFi.Text) = False Then
            Exit Sub
        End If
        ' Current from power in kW and cos φ. For example, 5,5 kW at 0,85 gives 5500 / (0.85 ·
        ' 692.82) = 9.34, shown as "9,34". A non-numeric power throws here, and the step stays at
        ' 2 with nothing shown.
        lblI.Text = Format(CSng(txtP.Text * 1000) / (CSng(txtCosFi.Text) * 692.82), "0.00")
        lblI.Visible = True
        picKrok2.Visible = False
        rozni3()
        pubKROK = 3
        Exit Sub
lblError:

    End Sub

    Private Sub Krok3()
        pubKROK = 3
        zhasni4()
        zhasni5()
        zhasni6()
        zhasni7()
        zhasni8()
        zhasni9()
        zhasni10()
        picPozor1.Visible = False
        On Error GoTo lblError
        vypoctiJK()
        ' An empty lblKabel means the dialog returned no result, so the cable step is not
        ' revealed.
        If lblKabel.Text = "" Then
            Exit Sub
        End If
        ' kontrola2 runs here, before the cable fields are visible, so picPozor2 already reflects
        ' the current cable selection against the new dialog result.
        kontrola1()
        kontrola2()
        If picPozor1.Visible = True Then
            Exit Sub
        End If
        PicKrok3.Visible = False
        rozni4()
        pubKROK = 4
        Exit Sub
lblError:

    End Sub

    Private Sub kontrola1()
        On Error GoTo lblError
        Dim jmenovityProud As Single
        ' Takes the rated current from pubJKin, starting at the fifth character and dropping the
        ' last two. For an eight-character value that is characters 5 and 6. A text that does not
        ' convert jumps to lblError and leaves picPozor1 unchanged.
        jmenovityProud = Mid(pubJKin, 5, Len(pubJKin) - 6)
        ' The check requires a positive rating, so a zero rating never raises the warning.
        If jmenovityProud < CSng(lblI.Text) And jmenovityProud > 0 Then
            picPozor1.Visible = True
        Else
            picPozor1.Visible = False
        End If
        Exit Sub
lblError:
    End Sub

    Private Sub Krok4()
        pubKROK = 4
        zhasni5()
        zhasni6()
        zhasni7()
        zhasni8()
        zhasni9()
        zhasni10()
        ' The drop and Zs are recomputed on every call, even when the length is not yet numeric.
        ' In that case the conversion fails inside vypocetUbytku and both labels stay cleared.
        vypocetUbytku()
        kontrola2()
        ' A non-numeric length leaves steps 5, 8 and 9 hidden. Either warning does the same.
        If IsNumeric(txtM.Text) = False Then
        Else
            If picPozor1.Visible = True Then
                Exit Sub
            End If
            If picPozor2.Visible = True Then
                Exit Sub
            End If
            rozni5()
            rozni8()
            rozni9()
        End If
    End Sub

    Private Sub kontrola2()
        On Error GoTo lblError
        Dim prurezJK As String
        Dim prurezKabelu As String
        Dim materialJK As String
        Dim materialKabelu As String
        ' lblKabel holds the dialog's short cable text. Its first character is taken as the
        ' material and everything from the fourth character on as the cross-section.
        prurezJK = Mid(lblKabel.Text, 4, Len(lblKabel.Text) - 3)
        prurezKabelu = Mid(cmbKabel.Text, 10, 3)
        materialJK = Mid(lblKabel.Text, 1, 1)
        materialKabelu = Mid(cmbKabel.Text, 1, 1)
        ' prurezKabelu is read from character 10 of the cable name, which is the phase cross-section
        ' ("1,5", "35 ", "120"). Multiplied by the parallel count, it must be at least the
        ' cross-section in lblKabel, and the first letters must match, since they distinguish CYKY
        ' from AYKY. A conversion error leaves picPozor2 as it was.
        If (CSng(prurezKabelu) * CSng(cmbParal.Text) < CSng(prurezJK)) Or materialJK <> materialKabelu Then
            picPozor2.Visible = True
        Else
            picPozor2.Visible = False
        End If
        Exit Sub
lblError:
    End Sub

    Private Sub Krok5()
        On Error GoTo lblError
        pubKROK = 5
        zhasni6()
        zhasni7()
        zhasni10()
        vypocetUbytku()

        ' Drops above 90 are shown as "moc" instead of a number. An empty lblUbytek makes CSng
        ' throw, so the step stops at lblError.
        If CSng(lblUbytek.Text) > 90 Then
            lblUbytek.Text = "moc"
        End If
        If IsNumeric(txtZs0.Text) = False Then
            Exit Sub
        End If
        picKrok4.Visible = False
        rozni5()
        pubKROK = 5

        If IsNumeric(txtZs0.Text) = False Then
            Exit Sub
        End If
        If picPozor1.Visible = True Then
            Exit Sub
        End If
        If picPozor2.Visible = True Then
            Exit Sub
        End If
        picKrok5.Visible = False
        rozni6()
        pubKROK = 6
        Exit Sub
lblError:

    End Sub

    Private Sub vypocetUbytku()
        ' Without a dialog result there is nothing to size against. The routine returns before
        ' clearing, so both labels keep their previous text.
        If Len(pubJKin) < 4 Then
            Exit Sub
        End If

        On Error GoTo lblError
        Dim par As Integer
        Dim vodivost As Double
        Dim zsNaKm As Double
        lblZs.Text = ""
        lblUbytek.Text = ""
        ' Only the texts "1" to "8" are accepted as the parallel count. Any other text is replaced
        ' by "1", so the divisions below never see zero or non-numeric text from this field.
        par = 0
        If cmbParal.Text = "1" Then
            par = 1
        End If
        If cmbParal.Text = "2" Then
            par = 1
        End If
        If cmbParal.Text = "3" Then
            par = 1
        End If
        If cmbParal.Text = "4" Then
            par = 1
        End If
        If cmbParal.Text = "5" Then
            par = 1
        End If
        If cmbParal.Text = "6" Then
            par = 1
        End If
        If cmbParal.Text = "7" Then
            par = 1
        End If
        If cmbParal.Text = "8" Then
            par = 1
        End If
        If par = 0 Then
            cmbParal.Text = "1"
        End If

        ' vodivost scales with the phase cross-section only (4 x 1,5 → 84.0795 and 4 x 2,5 →
        ' 140.1325, both 56.053 per mm²; aluminium rows use 34.7947 per mm²). Cables with a smaller
        ' fourth conductor share vodivost with the equal-core cable but have their own zsNaKm. Every
        ' entry must match a cmbKabel item exactly.
        Select Case cmbKabel.Text
            Case "CYKY 4 x 1,5"
                zsNaKm = 29.75
                vodivost = 84.0795
            Case "CYKY 4 x 2,5"
                zsNaKm = 17.87
                vodivost = 140.1325
            Case "CYKY 4 x 4"
                zsNaKm = 11.09
                vodivost = 224.212
            Case "CYKY 4 x 6"
                zsNaKm = 7.38
                vodivost = 336.318
            Case "CYKY 4 x 10"
                zsNaKm = 4.34
                vodivost = 560.53
            Case "CYKY 4 x 16"
                zsNaKm = 2.71
                vodivost = 896.848
            Case "CYKY 4 x 25"
                zsNaKm = 1.73
                vodivost = 1401.325
            Case "CYKY 4 x 35"
                zsNaKm = 1.23
                vodivost = 1961.855
            Case "CYKY 3 x 35 + 16"
                zsNaKm = 1.97
                vodivost = 1961.855
            Case "CYKY 3 x 35 + 25"
                zsNaKm = 1.48
                vodivost = 1961.855
            Case "CYKY 4 x 50"
                zsNaKm = 0.87
                vodivost = 2802.65
            Case "CYKY 3 x 50 + 25"
                zsNaKm = 1.3
                vodivost = 2802.65
            Case "CYKY 3 x 50 + 35"
                zsNaKm = 1.05
                vodivost = 2802.65
            Case "CYKY 4 x 70"
                zsNaKm = 0.62
                vodivost = 3923.71
            Case "CYKY 3 x 70 + 35"
                zsNaKm = 0.925
                vodivost = 3923.71
            Case "CYKY 3 x 70 + 50"
                zsNaKm = 0.74
                vodivost = 3923.71
            Case "CYKY 3 x 95 + 50"
                zsNaKm = 0.665
                vodivost = 5325.035
            Case "CYKY 3 x 120 + 50"
                zsNaKm = 0.625
                vodivost = 6726.36
            Case "CYKY 3 x 120 + 70"
                zsNaKm = 0.5
                vodivost = 6726.36
            Case "CYKY 3 x 150 + 70"
                zsNaKm = 0.46
                vodivost = 8407.95
            Case "CYKY 3 x 185 + 95"
                zsNaKm = 0.36
                vodivost = 10369.805
            Case "CYKY 3 x 240 + 120"
                zsNaKm = 0.28
                vodivost = 13452.72
            Case "AYKY 4 x 2,5"
                zsNaKm = 28.79
                vodivost = 86.98675
            Case "AYKY 4 x 4"
                zsNaKm = 17.59
                vodivost = 139.1798
            Case "AYKY 4 x 6"
                zsNaKm = 11.99
                vodivost = 208.7682
            Case "AYKY 4 x 10"
                zsNaKm = 7.18
                vodivost = 347.947
            Case "AYKY 4 x 16"
                zsNaKm = 4.48
                vodivost = 556.7152
            Case "AYKY 4 x 25"
                zsNaKm = 2.86
                vodivost = 869.8675
            Case "AYKY 4 x 35"
                zsNaKm = 2.04
                vodivost = 1217.8145
            Case "AYKY 3 x 35 + 16"
                zsNaKm = 3.26
                vodivost = 1217.8145
            Case "AYKY 3 x 35 + 25"
                zsNaKm = 2.45
                vodivost = 1217.8145
            Case "AYKY 4 x 50"
                zsNaKm = 1.44
                vodivost = 1739.735
            Case "AYKY 3 x 50 + 25"
                zsNaKm = 2.15
                vodivost = 1739.735
            Case "AYKY 3 x 50 + 35"
                zsNaKm = 1.74
                vodivost = 1739.735
            Case "AYKY 4 x 70"
                zsNaKm = 1.02
                vodivost = 2435.629
            Case "AYKY 3 x 70 + 35"
                zsNaKm = 1.53
                vodivost = 2435.629
            Case "AYKY 3 x 70 + 50"
                zsNaKm = 1.23
                vodivost = 2435.629
            Case "AYKY 4 x 95"
                zsNaKm = 0.76
                vodivost = 3305.4965
            Case "AYKY 3 x 95 + 50"
                zsNaKm = 1.1
                vodivost = 3305.4965
            Case "AYKY 3 x 95 + 70"
                zsNaKm = 0.89
                vodivost = 3305.4965
            Case "AYKY 3 x 120 + 50"
                zsNaKm = 1.03
                vodivost = 4175.364
            Case "AYKY 3 x 120 + 70"
                zsNaKm = 0.82
                vodivost = 4175.364
            Case "AYKY 3 x 150 + 70"
                zsNaKm = 0.76
                vodivost = 5219.205
            Case "AYKY 3 x 185 + 95"
                zsNaKm = 0.59
                vodivost = 6437.0195
            Case "AYKY 3 x 240 + 120"
                zsNaKm = 0.47
                vodivost = 8350.728
            Case Else
                ' Assigning "xxx" to a Double throws, so an unknown cable name jumps to lblError,
                ' with lblZs and lblUbytek left empty from the clearing above.
                zsNaKm = "xxx"
                vodivost = "xxx"
        End Select
        ' Zs = zsNaKm · length in km / parallel count + Zs0. Example: CYKY 4 x 2,5, 50 m, one cable,
        ' Zs0 0,2 gives 17.87 · 0.05 + 0.2 = 1.094 Ω. The text-to-number conversions follow the
        ' current culture, so a decimal comma is expected.
        lblZs.Text = Format(((zsNaKm * (txtM.Text / 1000)) / cmbParal.Text + CSng(txtZs0.Text)), "0.000")

        Dim proud As Double
        ' The current comes back from the step-2 label, so it follows the culture-formatted text,
        ' not an unrounded value.
        proud = lblI.Text

        Dim u1 As Double
        Dim u2 As Double

        ' Example: CYKY 4 x 2,5, 50 m, 9,34 A, one cable. u1 = 1.732 · 50 · 9.34 / 140.1325 =
        ' 5.772, u2 = 6.580, and the label shows 6.580 / 4 = "1,6".
        u1 = 1.732 * txtM.Text * proud / vodivost / cmbParal.Text
        u2 = u1 * 1.14
        lblUbytek.Text = Format(u2 / 4, "0.0")
        Exit Sub
lblError:

    End Sub

    Private Sub Krok6()
        pubKROK = 6
        zhasni7()
        zhasni10()
        On Error GoTo lblError
        ' A non-numeric time, or either cable or weak-element warning, keeps the element selection
        ' hidden.
        If IsNumeric(cmbCas.Text) = False Then
            Exit Sub
        End If
        If picPozor1.Visible = True Then
            Exit Sub
        End If
        If picPozor2.Visible = True Then
            Exit Sub
        End If
        picKrok6.Visible = False
        rozni7()
        pubKROK = 7
        Exit Sub
lblError:
    End Sub

    Private Sub Krok7()
        pubKROK = 7
        zhasni10()
        ' This first check runs against the previously chosen element and the current Zs, before
        ' the fields below are cleared.
        kontrola7()
        Try
            Try
                lblPrvek.Text = ""
                lblProud02.Text = ""
                lblCas02.Text = ""
                lblProud04.Text = ""
                lblCas04.Text = ""
                lblProud08.Text = ""
                lblCas08.Text = ""
                lblProud5.Text = ""
                lblCas5.Text = ""
                lblIr.Visible = False
                lblIr.Text = ""
                picPozor3.Visible = False
                picPozor4.Visible = False
                picPozor5.Visible = False
                picPozor6.Visible = False


                Dim slozka As String
                Dim nazev As String
                Dim prvek As String
                Dim delka As Integer
                Dim znak As String
                ' Element files are looked up in this fixed folder. The relative name inside it
                ' becomes the element name shown to the user.
                slozka = "c:\MIBEVEL\ElektroBasic\Data\Prvky\"
                OpenFileDialog.DefaultExt = ""
                OpenFileDialog.AddExtension = True
                OpenFileDialog.Filter = "Jisticí prvky|"
                OpenFileDialog.InitialDirectory = slozka
                OpenFileDialog.Multiselect = False
                OpenFileDialog.Title = "Vyberte jisticí prvek"
                OpenFileDialog.ValidateNames = True
                OpenFileDialog.ShowDialog()

                ' A file name shorter than five characters ends the step before anything is
                ' opened.
                If Len(OpenFileDialog.FileName) < 5 Then
                    Exit Sub
                End If
                delka = Len(OpenFileDialog.FileName)
                ' Looks at the fourth character from the end. A dot there means a three-letter
                ' extension, and such files are refused, so element files carry no extension of
                ' that form.
                znak = Mid(OpenFileDialog.FileName, delka - 3, 1)
                If znak = "." Then
                    Exit Sub
                End If

                ' This assumes the chosen file lies under slozka. The subfolder separator becomes
                ' "_", so kontrola7 can read the rating from the end of the name.
                nazev = OpenFileDialog.FileName.Remove(0, Len(slozka))
                lblPrvek.Text = nazev.Replace("\", "_")
                ' File number 79 is used for the whole read. Every exit after this line, including
                ' the Catch, closes it.
                FileOpen(79, OpenFileDialog.FileName, OpenMode.Input)
                prvek = LineInput(79)
                prvek = LineInput(79)
                lblProud02.Text = prvek
                prvek = LineInput(79)
                lblCas02.Text = prvek
                prvek = LineInput(79)
                prvek = LineInput(79)
                lblProud04.Text = prvek
                prvek = LineInput(79)
                lblCas04.Text = prvek
                prvek = LineInput(79)
                prvek = LineInput(79)
                lblProud08.Text = prvek
                prvek = LineInput(79)
                lblCas08.Text = prvek
                prvek = LineInput(79)
                prvek = LineInput(79)
                lblProud5.Text = prvek
                prvek = LineInput(79)
                lblCas5.Text = prvek
                prvek = LineInput(79)

                ' "max" only informs the user. The currents read above are used unchanged.
                If prvek = "max" Then
                    MsgBox("Všechny spouště jsou nastaveny na maximum.", vbInformation, "Informace")
                End If

                ' For "trim" the next two lines are the lower and upper Ir limits. The user enters
                ' Ir within them, and the four following lines are multipliers that replace the
                ' read currents.
                If prvek = "trim" Then
                    lblIr.Visible = False
                    Dim xDol As Object
                    Dim xNahoru As Object
                    Dim xZadane As Object
                    xDol = LineInput(79)
                    xNahoru = LineInput(79)
                    ' Prompt the user for input.
                    xZadane = InputBox("Zadejte nastavený Ir prvku." & vbCrLf & _
                    "Mezi " & xDol & " a " & xNahoru & " A.", "Ir", xNahoru)

                    ' An empty entry, which is also what Cancel returns, abandons the element and
                    ' clears its name.
                    If Len(xZadane) < 1 Then
                        lblPrvek.Text = ""
                        FileClose(79)
                        Exit Sub
                    End If

                    If IsNumeric(xZadane) = False Then
                        MsgBox("Zadaná hodnota nebyla číslo.", vbCritical, "Chyba")
                        lblPrvek.Text = ""
                        FileClose(79)
                        Exit Sub
                    End If

                    If CSng(xZadane) < CSng(xDol) Then
                        MsgBox("Zadaná hodnota byla menší než je spodní hranice prvku.", vbCritical, "Chyba")
                        lblPrvek.Text = ""
                        FileClose(79)
                        Exit Sub
                    End If

                    If CSng(xZadane) > CSng(xNahoru) Then
                        MsgBox("Zadaná hodnota byla větší než je horní hranice prvku.", vbCritical, "Chyba")
                        lblPrvek.Text = ""
                        FileClose(79)
                        Exit Sub
                    End If

                    lblIr.Text = "Ir = " & xZadane & " A"
                    lblIr.Visible = True

                    prvek = LineInput(79)
                    If prvek <> "xxx" Then
                        ' The multiplier times Ir gives the current. For example, 8 · 25 gives
                        ' 200. A line reading "xxx" keeps the current read earlier for that time.
                        lblProud02.Text = prvek * xZadane
                    End If

                    prvek = LineInput(79)
                    If prvek <> "xxx" Then
                        lblProud04.Text = prvek * xZadane
                    End If

                    prvek = LineInput(79)
                    If prvek <> "xxx" Then
                        lblProud08.Text = prvek * xZadane
                    End If

                    prvek = LineInput(79)
                    If prvek <> "xxx" Then
                        lblProud5.Text = prvek * xZadane
                    End If
                End If

                FileClose(79)

                ' Max Zs for the chosen time is 230 divided by the disconnection current, times
                ' 0.8. For example, 80 A at 0,4 s gives 230 / 80 · 0.8 = 2.300. cmbCas must hold
                ' exactly one of these four texts.
                If cmbCas.Text = "0,2" Then
                    lblZs1.Text = Format(230 / CSng(lblProud02.Text) * 0.8, "0.000")
                End If
                If cmbCas.Text = "0,4" Then
                    lblZs1.Text = Format(230 / CSng(lblProud04.Text) * 0.8, "0.000")
                End If
                If cmbCas.Text = "0,8" Then
                    lblZs1.Text = Format(230 / CSng(lblProud08.Text) * 0.8, "0.000")
                End If
                If cmbCas.Text = "5" Then
                    lblZs1.Text = Format(230 / CSng(lblProud5.Text) * 0.8, "0.000")
                End If
                If lblPrvek.Text = "" Then
                    Exit Sub
                End If
            Catch
                ' On any error while reading or computing, the file is closed and the limit is
                ' recomputed with 0.6667 instead of 0.8. For example, 80 A gives 1.917. If that
                ' also fails, lblZs1 is emptied, and kontrola7 then stops on the conversion.
                FileClose(79)
                Try
                    If cmbCas.Text = "0,2" Then
                        lblZs1.Text = Format(230 / CSng(lblProud02.Text) * 0.6667, "0.000")
                    End If
                    If cmbCas.Text = "0,4" Then
                        lblZs1.Text = Format(230 / CSng(lblProud04.Text) * 0.6667, "0.000")
                    End If
                    If cmbCas.Text = "0,8" Then
                        lblZs1.Text = Format(230 / CSng(lblProud08.Text) * 0.6667, "0.000")
                    End If
                    If cmbCas.Text = "5" Then
                        lblZs1.Text = Format(230 / CSng(lblProud5.Text) * 0.6667, "0.000")
                    End If
                Catch ex As Exception : lblZs1.Text = ""
                End Try
            End Try

            ' The checks run again after the new element's values are in place. This decides
            ' whether the finished panel and the clipboard copy happen. The early exits above skip
            ' it.
            zhasni10()
            kontrola7()
            picKrok7.Visible = False
        Catch ex2 As Exception
        End Try
    End Sub

    Private Sub kontrola7()
        On Error GoTo lblError
        Dim jmenovityProud As Single
        Dim prvek As String
        Dim odMezery As Integer
        ' Reads the rating the same way as kontrola1. The element's own rating from its name is
        ' compared with it below.
        jmenovityProud = Mid(pubJKin, 5, Len(pubJKin) - 6)
        prvek = ""
        odMezery = 0
        If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 9, 1) = " " Then
            odMezery = 10
        End If
        If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 8, 1) = " " Then
            odMezery = 9
        End If
        If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 7, 1) = " " Then
            odMezery = 8
        End If
        If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 6, 1) = " " Then
            odMezery = 7
        End If
        If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 5, 1) = " " Then
            odMezery = 6
        End If
        If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 4, 1) = " " Then
            odMezery = 5
        End If
        If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 3, 1) = " " Then
            odMezery = 4
        End If
        If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 2, 1) = " " Then
            odMezery = 3
        End If
        ' odMezery is set by the last space found among the final ten characters of the element
        ' name, and prvek is the odMezery - 1 characters after that space ("Jistič B 16" gives
        ' "16"). If no space is found, odMezery stays 0, Mid gets a negative length and throws, and
        ' every check below is skipped, including the clipboard copy.
        prvek = Mid(lblPrvek.Text, Len(lblPrvek.Text) - odMezery + 2, odMezery - 1)

        ' picPozor3 is lit when the concrete element is rated above the one chosen for the cable,
        ' and picPozor4 when it is rated below the load current.
        If CSng(prvek) > jmenovityProud Then
            picPozor3.Visible = True
        Else
            picPozor3.Visible = False
        End If

        If CSng(prvek) < CSng(lblI.Text) Then
            picPozor4.Visible = True
        Else
            picPozor4.Visible = False
        End If

        'Zs
        If CSng(lblZs1.Text) < CSng(lblZs.Text) Then
            picPozor5.Visible = True
        Else
            picPozor5.Visible = False
        End If

        ' Ir
        If Len(lblIr.Text) > 6 And lblIr.Visible = True Then
            Dim nastavenyIr As String
            nastavenyIr = Mid(lblIr.Text, 6, Len(lblIr.Text) - 7)
            If CSng(nastavenyIr) < CSng(lblI.Text) Then
                picPozor6.Visible = True
            Else
                picPozor6.Visible = False
            End If
        End If

        ' Any of the four warnings stops here, so the finished panel, the clipboard icon and the
        ' copy happen only when all checks pass.
        If picPozor3.Visible = True Then
            Exit Sub
        End If

        If picPozor4.Visible = True Then
            Exit Sub
        End If

        If picPozor5.Visible = True Then
            Exit Sub
        End If

        If picPozor6.Visible = True Then
            Exit Sub
        End If

        rozni10()

        ' The timer and icon mark the clipboard copy. TimSchr_Tick hides the icon after one
        ' interval.
        TimSchr.Enabled = True
        imgSCHR.Visible = True
        doSchranky()
        Exit Sub
lblError:

    End Sub

    Private Sub txtM_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtM.KeyUp
        Krok4()
    End Sub

    Private Sub txtP_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP.GotFocus
        ' Runs step 1 and then step 2, so editing the power recomputes the current straight away
        ' when cos φ is already numeric.
        Krok1()
        Krok2()
    End Sub

    Private Sub txtP_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtP.KeyUp
        Krok1()
        Krok2()
    End Sub

    Private Sub txtCosFi_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCosFi.GotFocus
        Krok2()
    End Sub

    Private Sub txtCosFi_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCosFi.KeyUp
        Krok2()
    End Sub

    Private Sub btnJK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJK.Click
        Krok3()
    End Sub

    Private Sub txtZs0_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZs0.GotFocus
        Krok5()
    End Sub

    Private Sub txtZs0_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtZs0.KeyUp
        Krok5()
    End Sub

    Private Sub cmbCas_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCas.GotFocus
        Krok6()
    End Sub

    Private Sub picVyber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picVyber.Click
        Krok7()
    End Sub

    Private Sub picVyber_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picVyber.GotFocus
        ' Focusing the element picker reruns the checks on the element already chosen without
        ' opening the file dialog.
        kontrola7()
    End Sub

    Private Sub cmbCas_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbCas.KeyUp
        ' Typing in the time box resets it to "0,4", one of the four times Krok7 recognises.
        cmbCas.Text = "0,4"
    End Sub

    Private Sub cmbCas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCas.SelectedIndexChanged
        Krok6()
        ' Changing the time invalidates the element limit, so the element and its Zs are cleared
        ' and must be chosen again.
        lblPrvek.Text = "" : lblZs1.Text = ""
    End Sub

#Region "Timer"

    Private Sub TimSchr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimSchr.Tick
        ' One-shot timer: the clipboard icon disappears on the first tick.
        TimSchr.Enabled = False
        imgSCHR.Visible = False
    End Sub

#End Region

    Private Sub doSchranky()

        On Error GoTo chyba

        ' Clearing first means that a failure while building the text leaves no stale summary
        ' behind.
        Clipboard.Clear()

        Dim souhrn As String = ""

        ' The summary is built from the current texts of the controls and labels, so it matches
        ' what the form shows at the moment all checks passed.
        souhrn = "Připojení motoru 3 x 400 V" & vbCrLf & "Výkon: " & txtP.Text & " kW" & vbCrLf & _
        "cosφ: " & txtCosFi.Text & vbCrLf & "Proud: " & lblI.Text & " A" & vbCrLf & vbCrLf & vbCrLf & _
        "ROZVÁDĚČ" & vbCrLf & vbCrLf & "Jisticí prvek (obecně): " & lblPrvekObec.Text & vbCrLf & "Jisticí prvek konkrétně: " & _
        lblPrvek.Text & "     " & lblIr.Text & "     vypíná v čase " & cmbCas.Text & " s" & vbCrLf & "Zs0 (v rozváděči): " & txtZs0.Text & " Ω" & _
        vbCrLf & vbCrLf & vbCrLf & "KABEL" & vbCrLf & vbCrLf & pubJKkabel & vbCrLf & "Konkrétně: " & cmbParal.Text & " x " & cmbKabel.Text & _
        "     délka: " & txtM.Text & " m" & vbCrLf & vbCrLf & vbCrLf & "Na konci vedení (u motoru): " & vbCrLf & "Zs: " & lblZs.Text & _
        " Ω" & vbCrLf & "Úbytek napětí: " & lblUbytek.Text & " %"

        Clipboard.SetText(souhrn)

        Exit Sub
chyba:
        ' Any error while building or setting the text leaves the clipboard empty.
        Clipboard.Clear()

    End Sub

    Private Sub cmdNap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNap.Click
        ' Opens the help page through the shell, so it shows in whatever program is registered for
        ' .htm files.
        Process.Start("c:\MIBEVEL\ElektroBasic\Data\VYPOCTY\pruvodce.htm")

    End Sub

End Class
