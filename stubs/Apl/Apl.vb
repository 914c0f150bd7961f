' Stand-in for the suite that records the data folders of its programs: "Apl NAME FOLDER"
' stores setting Obrotia\Apl\NAME = FOLDER, where ClipBox (RevQUICK) and the viewers (VVQ) read it.
Module Apl

    Sub Main(ByVal args() As String)
        SaveSetting("Obrotia", "Apl", args(0), args(1))
    End Sub

End Module
