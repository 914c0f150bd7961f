Option Strict Off
Option Explicit On

Imports System
Imports System.Windows.Forms

Module Modul
    ''' <summary>
    ''' The clipboard as it is at this moment: each use asks anew. Needs an STA thread.
    ''' </summary>
    Public Function schranka() As IDataObject
        Return Clipboard.GetDataObject
    End Function
    'pubCteni: povoleni čtení schránky
    Public pubCteni As Integer, pubInterval As Long
    ' staryobsah: last clipboard text handled; a tick adds an entry only when the text differs.
    Public obsahschranky As Object, staryobsah As String
    Public pubPruhl As Integer
    Public pubMinim As Integer

End Module 'Modul
