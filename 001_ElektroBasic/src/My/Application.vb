Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The licence check comes first; then the first command-line word picks the window:
        ''' kompenzace, ucinnost, op, or pruvodce (also without a word).
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            overKEY()
            Dim okno As String = ""
            If CommandLineArgs.Count > 0 Then okno = CommandLineArgs(0)
            Select Case okno
                Case "kompenzace"
                    MainForm = Global.ElektroBasic.frmKompenzace
                Case "ucinnost"
                    MainForm = Global.ElektroBasic.frmUcinnost
                Case "op"
                    MainForm = Global.ElektroBasic.frmOP
                Case Else
                    MainForm = Global.ElektroBasic.frmpruvodce
            End Select
        End Sub

    End Class

End Namespace
