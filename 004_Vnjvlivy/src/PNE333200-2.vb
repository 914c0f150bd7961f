Partial Public Class frmČSN3
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Strom_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) _
    Handles Strom.AfterSelect
        ' Reset to "x" first, so an early exit or a failed load never leaves an earlier code
        ' stored as the selection.
        SaveSetting("VVQ", "csn3", "Výběr", "x")
        Dim pth As String = GetSetting("Obrotia", "Apl", "VVQ")
        Try
            If Strom.SelectedNode Is Nothing Then Exit Sub
            Dim name As String = Strom.SelectedNode.Text
            ' For example, node "AA1" gives <folder>\Data\PNE3320002\AA1.rtf; a missing file
            ' throws and the Catch clears the box.
            Dim soubor As String = pth & "\Data\PNE3320002\" & name & ".rtf"
            If Len(soubor) > 5 Then
                Me.RTFbox.LoadFile(soubor)
                SaveSetting("VVQ", "csn3", "Výběr", name)
            Else
                SaveSetting("VVQ", "csn3", "Výběr", "x")
            End If
        Catch
            Me.RTFbox.Clear()
            SaveSetting("VVQ", "csn3", "Výběr", "x")
        End Try
    End Sub

    Private Sub frmČSN3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' KeyPreview is set, so F1 arrives here even while the tree has focus.
        If e.KeyCode <> Keys.F1 Then Exit Sub
        ' The choice is stored again once the file has been handed on, or has failed to open.
        Dim výběr As String = GetSetting("VVQ", "csn3", "Výběr", "x")
        SaveSetting("VVQ", "csn3", "Výběr", "x")
        Dim pth As String = GetSetting("Obrotia", "Apl", "VVQ")
        Try
            If Strom.SelectedNode Is Nothing Then Exit Sub
            Dim name As String = Strom.SelectedNode.Text
            Dim soubor As String = pth & "\Data\PNE3320002\" & name & ".rtf"
            If Len(soubor) > 5 Then
                ' Opens the file in the program associated with .rtf, then minimises the window.
                Process.Start(soubor)?.Dispose()
                Me.WindowState = FormWindowState.Minimized
            End If
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Chyba")
        End Try
        SaveSetting("VVQ", "csn3", "Výběr", výběr)
    End Sub

    Private Sub frmČSN3_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' With nothing selected the clipboard keeps what was copied elsewhere.
        If Me.RTFbox.SelectionLength = 0 Then Exit Sub
        Try : Clipboard.SetDataObject(Me.RTFbox.SelectedText) : Catch ex As Exception : End Try
    End Sub
End Class
