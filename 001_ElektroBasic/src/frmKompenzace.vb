''' <summary>
''' A form that opens, creates, saves and prints a sheet in the embedded browser WB, and also does a
''' small calculation from two text boxes to show a current, a copper conductor cross-section and a
''' gG-gL fuse rating. The pubSoubor field holds the sheet's path and is shared by the open, new,
''' save and save-as handlers. A key press in either text box does not calculate at once. It enables
''' TimVyp, and the tick disables the timer and runs vypocti.
''' </summary>
Public Class frmKompenzace
    ''' <summary>
    ''' Path of the sheet loaded in WB. A value shorter than five characters, including the empty
    ''' value set by save-as, means no file is known.
    ''' </summary>
    Public pubSoubor As String

    Private Sub TimStart_Tick(sender As System.Object, e As System.EventArgs) Handles TimStart.Tick
        ' The timer disables itself first, so the restore-and-focus step runs once.
        TimStart.Enabled = False

        Me.WindowState = Windows.Forms.FormWindowState.Normal

        Me.Focus()
    End Sub

    Private Sub picOtevri_Click(sender As System.Object, e As System.EventArgs) Handles picOtevri.Click
        Try
            If OpenFileDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

            ' A cancelled dialog, or a name shorter than five characters, ends the action before
            ' anything is loaded.
            If Len(OpenFileDialog.FileName) < 5 Then Exit Sub

            WB.Navigate(OpenFileDialog.FileName)
            pubSoubor = OpenFileDialog.FileName
            Me.Text = "Kompenzace - " & pubSoubor
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Chyba")
        End Try
    End Sub

    Private Sub picNovy_Click(sender As System.Object, e As System.EventArgs) Handles picNovy.Click
        Try
            Dim ZdrojSoubor As String

            ' New sheets are copies of this fixed template file. If the template is missing,
            ' FileCopy throws and the Catch shows the error, and nothing is loaded.
            ZdrojSoubor = "c:\MIBEVEL\ElektroBasic\Data\kompenzace.exl"

            If SaveFileDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

            If Len(SaveFileDialog.FileName) < 5 Then Exit Sub

            FileCopy(ZdrojSoubor, SaveFileDialog.FileName)
            WB.Navigate(SaveFileDialog.FileName)
            pubSoubor = SaveFileDialog.FileName
            Me.Text = "Kompenzace - " & pubSoubor
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Chyba")
        End Try
    End Sub

    Private Sub picUloz_Click(sender As System.Object, e As System.EventArgs) Handles picUloz.Click
        Try
            ' With no file known (none opened, or after Uložit jako) the sheet is saved as a new
            ' file. Otherwise the document is unloaded while the message is shown, then reloaded
            ' from pubSoubor.
            If Len(pubSoubor) < 5 Then picUlozjako_Click(sender, e) : Exit Sub
            WB.Navigate("")
            MsgBox("Soubor je uložen.")

            WB.Navigate(pubSoubor)
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Chyba")
        End Try
    End Sub

    Private Sub picUlozjako_Click(sender As System.Object, e As System.EventArgs) Handles picUlozjako.Click
        Try
            WB.ShowSaveAsDialog()
            ' The sheet's new name is not known here, so pubSoubor is cleared and a later picUloz
            ' click saves as a new file again.
            pubSoubor = ""
            Me.Text = "Kompenzace"
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Chyba")
        End Try
    End Sub

    Private Sub txtKVAr_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtKVAr.KeyPress
        ' KeyPress fires before the typed character reaches the text box, so the timer puts off
        ' the calculation until the new text is in place.
        TimVyp.Enabled = True
    End Sub

    Private Sub txtV_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtV.KeyPress
        TimVyp.Enabled = True
    End Sub

    Private Sub vypocti()
        Dim Pojistka As String
        Dim A, Prurez As Single
        Try
            lblProud.Text = ""
            lblPojistka.Text = ""
            lblVodic.Text = ""

            ' The text boxes are converted implicitly. Non-numeric text throws, and the Catch
            ' clears all three labels. Example: 10 kVAr at 400 V gives 10000 / 680 = 14.7 A.
            A = (txtKVAr.Text * 1000) / (1.7 * txtV.Text)
            lblProud.Text = "Proud: " & Format(A, "0.0") & " A"

            Pojistka = 0

            ' Each If in this ladder overrides the one before it, so the thresholds must stay in
            ' ascending order. For 14.7 A the last true test is > 14.5, which gives 4 mm2. A
            ' negative current leaves 0.
            Prurez = 0
            If A >= 0 Then Prurez = 1.5
            If A > 7.5 Then Prurez = 2.5
            If A > 14.5 Then Prurez = 4
            If A > 18 Then Prurez = 6
            If A > 25 Then Prurez = 10
            If A > 32 Then Prurez = 16
            If A > 48 Then Prurez = 25
            If A > 58 Then Prurez = 35
            If A > 90 Then Prurez = 50
            ' Above 130 A, 999 means there is no conductor in the table, and the conductor label
            ' is blanked below.
            If A > 130 Then Prurez = 999
            lblVodic.Text = "Slaněný Cu vodič: " & Prurez & " mm2"

            ' The fuse is chosen from the current times 1.6, and the current label already shows
            ' the unscaled value. With 14.7 A this gives 23.5, so the fuse is 25 A.
            A = A * 1.6
            If A >= 0 Then Pojistka = 2
            If A > 2 Then Pojistka = 4
            If A > 4 Then Pojistka = 6
            If A > 6 Then Pojistka = 8
            If A > 8 Then Pojistka = 10
            If A > 10 Then Pojistka = 12
            If A > 12 Then Pojistka = 16
            If A > 16 Then Pojistka = 20
            If A > 20 Then Pojistka = 25
            If A > 25 Then Pojistka = 32
            If A > 32 Then Pojistka = 40
            If A > 40 Then Pojistka = 50
            If A > 50 Then Pojistka = 63
            If A > 63 Then Pojistka = 80
            If A > 80 Then Pojistka = 100
            If A > 100 Then Pojistka = 125
            If A > 125 Then Pojistka = 160
            If A > 160 Then Pojistka = 200
            If A > 200 Then Pojistka = 225
            If A > 225 Then Pojistka = 250
            If A > 250 Then Pojistka = 315
            ' Above 315 A, 999 marks no fuse in the table, and the fuse label is blanked below.
            If A > 315 Then Pojistka = 999

            lblPojistka.Text = "Pojistka gG-gL: " & Pojistka & " A"

            If Prurez = 999 Then lblVodic.Text = ""
            If Pojistka = 999 Then lblPojistka.Text = ""

        Catch ex As Exception
            lblProud.Text = ""
            lblPojistka.Text = ""
            lblVodic.Text = ""
        End Try
    End Sub

    Private Sub TimVyp_Tick(sender As System.Object, e As System.EventArgs) Handles TimVyp.Tick
        TimVyp.Enabled = False
        ' The timer is disabled before the calculation, so each burst of key presses causes one
        ' recalculation.
        vypocti()
    End Sub

    Private Sub picTisk_Click(sender As System.Object, e As System.EventArgs) Handles picTisk.Click
        Try
            ' Prints whatever document WB currently shows, and errors go to the message box.
            WB.Print()
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Chyba")
        End Try
    End Sub
End Class
