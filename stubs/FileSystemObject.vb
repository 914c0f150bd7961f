' Stand-in for the Windows scripting runtime's Scripting.FileSystemObject, which has no COM
' here: CreateObject finds this class by its ProgId. Only the member that KEY.TvrdyKonec calls.
<System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject

    ''' <summary>
    ''' Deletes the folder with all its files and subfolders.
    ''' </summary>
    Public Sub DeleteFolder(ByVal FolderSpec As String)
        System.IO.Directory.Delete(FolderSpec, True)
    End Sub

End Class
