Module Modul
    Public pubCteni As Integer 'povoleni čtení schránky
    Public schranka As IDataObject = System.Windows.Forms.Clipboard.GetDataObject

    Public pubMinim As Integer
    Public pubInterval As Long

    ''' <summary>
    ''' Last clipboard text handled; a tick adds an entry only when the text differs.
    ''' </summary>
    Public staryobsah As String
    Public obsahschranky As Object

End Module
