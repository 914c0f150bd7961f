''' <summary>
''' Restores the form once at start-up and, on a recurring timer, recomputes an angle and a radius
''' from a height and a class chosen in a combo box. TimVyp_Tick clears every result label, reads
''' the height, picks alfa2 from a step table for the chosen class and derives r2 = h1·tan(alfa2).
''' It then fills up to three rows of derived distances, one for each optional input that holds a
''' number. Each tick starts from blank labels, so invalid input leaves the outputs empty.
''' </summary>
Public Class frmOP

    Private Sub TimStart_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimStart.Tick
        ' Disabling the timer first makes this a one-shot handler, so the window is restored and
        ' focused only on the first tick.
        TimStart.Enabled = False
        Me.WindowState = FormWindowState.Normal
        Me.Focus()
    End Sub

    Private Sub TimVyp_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimVyp.Tick
        ' Outputs are cleared before any check, so each early Exit Sub below leaves every result
        ' blank instead of showing stale values.
        lblAlfa2.Text = ""
        lblR2.Text = ""
        lblX22.Text = ""
        lblX23.Text = ""
        lblY21.Text = ""
        lblY23.Text = ""
        lblZ21.Text = ""
        lblZ22.Text = ""
        lblW21.Text = ""
        lblW22.Text = ""
        lblW23.Text = ""
        If IsNumeric(txtH12.Text) = False Or txtH12.Text = "" Then Exit Sub
        Dim h1, alfa2, r2 As Single
        ' Multiplying by 1 forces an implicit numeric conversion of the text into the Single.
        h1 = txtH12.Text * 1
        ' Each class has a maximum height. Above it no angle is assigned and the outputs stay
        ' blank.
        If cmbTrida2.Text = "Třída LPS I" And h1 > 20 Then Exit Sub
        If cmbTrida2.Text = "Třída LPS II" And h1 > 30 Then Exit Sub
        If cmbTrida2.Text = "Třída LPS III" And h1 > 45 Then Exit Sub
        If cmbTrida2.Text = "Třída LPS IV" And h1 > 60 Then Exit Sub

        ' Thresholds run downward and each true test overwrites alfa2, so the last match wins. For
        ' h1 = 14.5, the test against 15 passes (34) and the test against 14 fails, giving 34. Any
        ' h1 at or below the smallest threshold, including zero or a negative value, gets the
        ' final value.
        If cmbTrida2.Text = "Třída LPS I" Then
            If h1 <= 20 Then alfa2 = 22
            If h1 <= 19 Then alfa2 = 25
            If h1 <= 18 Then alfa2 = 28
            If h1 <= 17 Then alfa2 = 30
            If h1 <= 16 Then alfa2 = 32
            If h1 <= 15 Then alfa2 = 34
            If h1 <= 14 Then alfa2 = 36
            If h1 <= 13 Then alfa2 = 38
            If h1 <= 12 Then alfa2 = 40
            If h1 <= 11 Then alfa2 = 44
            If h1 <= 10 Then alfa2 = 46
            If h1 <= 9 Then alfa2 = 48
            If h1 <= 8 Then alfa2 = 50
            If h1 <= 7 Then alfa2 = 54
            If h1 <= 6 Then alfa2 = 58
            If h1 <= 5 Then alfa2 = 60
            If h1 <= 4 Then alfa2 = 63
            If h1 <= 3 Then alfa2 = 70
        End If

        If cmbTrida2.Text = "Třída LPS II" Then
            If h1 <= 30 Then alfa2 = 22
            If h1 <= 29 Then alfa2 = 24
            If h1 <= 28 Then alfa2 = 26
            If h1 <= 27 Then alfa2 = 27
            If h1 <= 26 Then alfa2 = 28
            If h1 <= 25 Then alfa2 = 30
            If h1 <= 24 Then alfa2 = 32
            If h1 <= 23 Then alfa2 = 34
            If h1 <= 22 Then alfa2 = 36
            If h1 <= 21 Then alfa2 = 38
            If h1 <= 20 Then alfa2 = 39
            If h1 <= 19 Then alfa2 = 40
            If h1 <= 18 Then alfa2 = 41
            If h1 <= 17 Then alfa2 = 43
            If h1 <= 16 Then alfa2 = 44
            If h1 <= 15 Then alfa2 = 46
            If h1 <= 14 Then alfa2 = 47
            If h1 <= 13 Then alfa2 = 49
            If h1 <= 12 Then alfa2 = 51
            If h1 <= 11 Then alfa2 = 53
            If h1 <= 10 Then alfa2 = 54
            If h1 <= 9 Then alfa2 = 56
            If h1 <= 8 Then alfa2 = 58
            If h1 <= 7 Then alfa2 = 62
            If h1 <= 6 Then alfa2 = 64
            If h1 <= 5 Then alfa2 = 66
            If h1 <= 4 Then alfa2 = 69
            If h1 <= 3 Then alfa2 = 72
        End If


        If cmbTrida2.Text = "Třída LPS III" Then
            If h1 <= 45 Then alfa2 = 22
            If h1 <= 42 Then alfa2 = 25
            If h1 <= 40 Then alfa2 = 28
            If h1 <= 38 Then alfa2 = 29
            If h1 <= 36 Then alfa2 = 30
            If h1 <= 34 Then alfa2 = 32
            If h1 <= 32 Then alfa2 = 35
            If h1 <= 30 Then alfa2 = 38
            If h1 <= 28 Then alfa2 = 40
            If h1 <= 26 Then alfa2 = 42
            If h1 <= 24 Then alfa2 = 44
            If h1 <= 22 Then alfa2 = 46
            If h1 <= 20 Then alfa2 = 48
            If h1 <= 18 Then alfa2 = 51
            If h1 <= 16 Then alfa2 = 53
            If h1 <= 14 Then alfa2 = 55
            If h1 <= 12 Then alfa2 = 57
            If h1 <= 10 Then alfa2 = 60
            If h1 <= 8 Then alfa2 = 64
            If h1 <= 6 Then alfa2 = 68
            If h1 <= 4 Then alfa2 = 72
            If h1 <= 3 Then alfa2 = 76
        End If

        If cmbTrida2.Text = "Třída LPS IV" Then
            If h1 <= 60 Then alfa2 = 22
            If h1 <= 55 Then alfa2 = 26
            If h1 <= 50 Then alfa2 = 30
            If h1 <= 45 Then alfa2 = 34
            If h1 <= 40 Then alfa2 = 38
            If h1 <= 35 Then alfa2 = 42
            If h1 <= 30 Then alfa2 = 46
            If h1 <= 28 Then alfa2 = 47
            If h1 <= 26 Then alfa2 = 49
            If h1 <= 24 Then alfa2 = 50
            If h1 <= 22 Then alfa2 = 52
            If h1 <= 20 Then alfa2 = 54
            If h1 <= 18 Then alfa2 = 56
            If h1 <= 16 Then alfa2 = 58
            If h1 <= 14 Then alfa2 = 60
            If h1 <= 12 Then alfa2 = 63
            If h1 <= 10 Then alfa2 = 66
            If h1 <= 8 Then alfa2 = 70
            If h1 <= 6 Then alfa2 = 74
            If h1 <= 4 Then alfa2 = 76
            If h1 <= 3 Then alfa2 = 79
        End If
        ' If the combo text matches none of the four classes, alfa2 stays 0, so r2 and every
        ' derived value come out as 0.
        lblAlfa2.Text = alfa2
        ' Dividing by 57.28 turns degrees into radians approximately. For class II and h1 = 15,
        ' alfa2 = 46 and r2 ≈ 15 × tan(0.803) ≈ 15.5.
        r2 = h1 * Math.Tan(alfa2 / 57.28)
        lblR2.Text = Format(r2, "0.00")

        If IsNumeric(txtX21.Text) And txtX21.Text <> "" Then
            lblW21.Text = Format(r2 - txtX21.Text, "0.00")
            ' Because 1.57 ≈ π/2, sin(1.57 − a) ≈ cos(a), so this is x / tan(a): the height y for
            ' which y·tan(a) equals x. Z is what remains of h1 above it.
            lblY21.Text = Format((txtX21.Text / Math.Sin(alfa2 / 57.28)) * Math.Sin(1.57 - alfa2 / 57.28), "0.00")
            ' lblY21 is read back from its formatted text, so Z uses Y rounded to two decimals.
            lblZ21.Text = Format(h1 - lblY21.Text, "0.00")
        End If
        If IsNumeric(txtY22.Text) And txtY22.Text <> "" Then
            lblZ22.Text = Format(h1 - txtY22.Text, "0.00")
            ' This is the reverse of the first row: a height y gives the horizontal distance
            ' y·tan(a), and W is what remains of r2.
            lblX22.Text = Format(Math.Sin(alfa2 / 57.28) * (txtY22.Text / Math.Sin(1.57 - alfa2 / 57.28)), "0.00")
            lblW22.Text = Format(r2 - lblX22.Text, "0.00")
        End If
        If IsNumeric(txtZ23.Text) And txtZ23.Text <> "" Then
            ' Given Z, the height is h1 − Z, followed by the same y·tan(a) and r2 − x steps as the
            ' second row, again on the two-decimal label values.
            lblY23.Text = Format(h1 - txtZ23.Text, "0.00")
            lblX23.Text = Format(Math.Sin(alfa2 / 57.28) * (lblY23.Text / Math.Sin(1.57 - alfa2 / 57.28)), "0.00")
            lblW23.Text = Format(r2 - lblX23.Text, "0.00")
        End If

    End Sub
End Class
