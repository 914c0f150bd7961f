Option Strict Off
Option Explicit On 
Public Class frmČSN3

	Public Sub New()
		MyBase.New()
		
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	
	Private Sub Strom_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles Strom.AfterSelect
		
		' Store "x" first so an early exit or failed load never leaves the previous code saved;
		' only a successful load replaces it.
		SaveSetting("VVQ", "csn3", "Výběr", "x") 'malá krása
		Dim pth As String
		Dim kód As String
		pth = GetSetting("Obrotia", "Apl", "VVQ")
		
		Try
			If Strom.SelectedNode Is Nothing Then Exit Sub
			Dim soubor As String
			kód = Strom.SelectedNode.Text
			' The path comes from the node text, e.g. "AA1" gives pth\Data\ČSN3320003\AA1.rtf. A
			' group node with no such file makes LoadFile throw, which clears the pane.
			soubor = pth & "\Data\ČSN3320003\" & kód & ".rtf"
			If Len(soubor) > 5 Then
				RTFbox.LoadFile(soubor)
				SaveSetting("VVQ", "csn3", "Výběr", kód)
				Exit Sub
			End If
			SaveSetting("VVQ", "csn3", "Výběr", "x") 'malá krása
		Catch 
			RTFbox.Clear()
			SaveSetting("VVQ", "csn3", "Výběr", "x") 'malá krása
		End Try
		
	End Sub

    Private Sub frmČSN3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' KeyPreview lets F1 reach the form even while the tree has focus.
        If e.KeyCode <> System.Windows.Forms.Keys.F1 Then Exit Sub

        ' The choice is stored again once the file has been handed on, or has failed to open.
        Dim výběr As String = GetSetting("VVQ", "csn3", "Výběr", "x")
        SaveSetting("VVQ", "csn3", "Výběr", "x") 'malá krása
        Dim pth As String
        Dim kód As String
        pth = GetSetting("Obrotia", "Apl", "VVQ")

        Try
            If Strom.SelectedNode Is Nothing Then Exit Sub
            Dim soubor As String
            kód = Strom.SelectedNode.Text
            soubor = pth & "\Data\ČSN3320003\" & kód & ".rtf"
            If Len(soubor) > 5 Then
                Dim oDoc As Object
                oDoc = System.Diagnostics.Process.Start(soubor)
                ' Minimised only once the file has opened.
                Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
                If oDoc IsNot Nothing Then oDoc.Dispose()
            End If
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Chyba")
        End Try
        SaveSetting("VVQ", "csn3", "Výběr", výběr)

    End Sub

    Private Sub frmČSN3_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' With nothing selected the clipboard keeps what was copied elsewhere.
        If RTFbox.SelectionLength = 0 Then Exit Sub
        Try
            Clipboard.SetDataObject(RTFbox.SelectedText)
        Catch ex As Exception
        End Try
    End Sub
End Class
