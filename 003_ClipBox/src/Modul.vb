Option Strict Off
Option Explicit On

Imports System
Imports System.Windows.Forms

Module Modul
    ''' <summary>
    ''' Read once when the module is first used; needs an STA thread.
    ''' </summary>
    Public schranka As IDataObject = Clipboard.GetDataObject
    'pubCteni: povoleni čtení schránky
    Public pubCteni As Integer, pubInterval As Long
    ' staryobsah: last clipboard text handled; a tick adds an entry only when the text differs.
    Public obsahschranky As Object, staryobsah As String
    Public pubPruhl As Integer
    Public pubMinim As Integer

End Module 'Modul
