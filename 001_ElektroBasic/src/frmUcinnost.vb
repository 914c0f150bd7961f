''' <summary>
''' Works out electrical efficiency in three independent rows of text boxes: output power from input
''' power and efficiency, input power from output power and efficiency, and efficiency from output
''' and input power. Every input box's change handler reruns all three calculations, and each
''' calculation first clears its result box. A one-shot timer restores and focuses the window.
''' </summary>
Public Class frmUcinnost

    Private Sub TimStart_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimStart.Tick
        ' Disabling the timer first makes this run only once.
        TimStart.Enabled = False
        Me.WindowState = FormWindowState.Normal
        Focus()
    End Sub

    Private Sub vypocti1() 'ucinnost-vykon
        v1.Text = ""
        ' Non-numeric input leaves the result blank, because it was cleared above. Example:
        ' p1=200, u1=85 gives 200*85/100 = 170.00.
        If Not IsNumeric(p1.Text) Then Exit Sub
        If Not IsNumeric(u1.Text) Then Exit Sub
        v1.Text = Format(CSng(p1.Text) * CSng(u1.Text) / 100, "0.00")
    End Sub

    Private Sub vypocti2() 'vykon-prikon
        p2.Text = ""
        If Not IsNumeric(u2.Text) Then Exit Sub
        If Not IsNumeric(v2.Text) Then Exit Sub
        ' The percentage becomes a fraction first: v2=170, u2=85 gives 170/0.85 = 200.00.
        p2.Text = Format(CSng(v2.Text) / (CSng(u2.Text) / 100), "0.00")
    End Sub

    Private Sub vypocti3() 'vykon-ucinnost
        u3.Text = ""
        If Not IsNumeric(p3.Text) Then Exit Sub
        If Not IsNumeric(v3.Text) Then Exit Sub
        ' Example: v3=170, p3=200 gives 170/200*100 = 85.00.
        u3.Text = Format(CSng(v3.Text) / CSng(p3.Text) * 100, "0.00")
    End Sub

    Private Sub p1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p1.TextChanged
        vypocti1()
        vypocti2()
        vypocti3()
    End Sub

    Private Sub p3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p3.TextChanged
        vypocti1()
        vypocti2()
        vypocti3()
    End Sub

    Private Sub u1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles u1.TextChanged
        vypocti1()
        vypocti2()
        vypocti3()
    End Sub

    Private Sub u2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles u2.TextChanged
        vypocti1()
        vypocti2()
        vypocti3()
    End Sub

    Private Sub v2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles v2.TextChanged
        vypocti1()
        vypocti2()
        vypocti3()
    End Sub

    Private Sub v3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles v3.TextChanged
        vypocti1()
        vypocti2()
        vypocti3()
    End Sub
End Class
