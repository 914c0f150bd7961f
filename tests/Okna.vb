<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user does: typed keys, clicks, and answers to modal windows.
''' </summary>
Module Okna

    ''' <summary>
    ''' Answers the next modal windows in turn, each with its own action; a timer ticks inside
    ''' their message loops. A window left open, or one more than expected, is closed after five
    ''' seconds, so that a failing test ends.
    ''' </summary>
    Public Sub Odpovez(ByVal ParamArray akce() As Action(Of Form))
        Dim fronta As New Queue(Of Action(Of Form))(akce)
        Dim posledni As Form = Application.OpenForms(Application.OpenForms.Count - 1)
        Dim konec As Date = Now.AddSeconds(5)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim horni As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                               If Now > konec Then
                                   t.Dispose()
                                   If horni.Modal Then horni.Close()
                               ElseIf horni IsNot posledni AndAlso horni.Visible AndAlso fronta.Count > 0 Then
                                   posledni = horni
                                   konec = Now.AddSeconds(5)
                                   fronta.Dequeue()(horni)
                               End If
                           End Sub
        t.Start()
    End Sub

    ''' <summary>The title of the last window that Zavri closed.</summary>
    Public Titulek As String

    ''' <summary>Closes a message box, as its OK does.</summary>
    Public ReadOnly Zavri As Action(Of Form) = Sub(f)
                                                   Titulek = f.Text
                                                   f.Close()
                                               End Sub

    ''' <summary>Types the text into an input box and confirms it.</summary>
    Public Function Zadej(ByVal text As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of TextBox).First().Text = text
                   DirectCast(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    ''' <summary>Types the full name into a file dialog's name box and confirms it.</summary>
    Public Function VyberSoubor(ByVal cesta As String) As Action(Of Form)
        Return Sub(f)
                   For Each c As ComboBox In f.Controls.OfType(Of ComboBox)
                       If c.DropDownStyle <> ComboBoxStyle.DropDownList Then c.Text = cesta
                   Next
                   DirectCast(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    ''' <summary>Lets the timers run until the condition holds, five seconds at most.</summary>
    Public Sub Cekej(ByVal podminka As Func(Of Boolean))
        Dim konec As Date = Now.AddSeconds(5)
        Do Until podminka() OrElse Now > konec
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Raises what a key typed into the control raises: KeyPress, then KeyUp.</summary>
    Public Sub Klavesa(ByVal c As Control)
        Udalost(c, "OnKeyPress", New KeyPressEventArgs("0"c))
        Udalost(c, "OnKeyUp", New KeyEventArgs(Keys.None))
    End Sub

    Public Sub Klik(ByVal c As Control)
        Udalost(c, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Fokus(ByVal c As Control)
        Udalost(c, "OnGotFocus", EventArgs.Empty)
    End Sub

    ''' <summary>Raises an event of the control through its protected On… method.</summary>
    Public Sub Udalost(ByVal c As Control, ByVal metoda As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(metoda, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

End Module
