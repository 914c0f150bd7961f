''' <summary>
''' Checks a licence file at start-up. overKEY reads three lines, recomputes a checksum of the first
''' two with fKontrolniSoucet and compares it to the third. If they match and the second line
''' contains "ElektroBasic", the first line becomes pubLicence, which Licence displays. Otherwise
''' the program is marked unregistered and pocitadloKonce counts launches in a registry setting,
''' ending the program once the allowed runs are used.
''' </summary>
Module KEY

    Public pubLicence As String

    ''' <summary>
    ''' Returns 1 when GetAttr succeeds and 0 when it raises, so any error on the path, not only a
    ''' missing file, reads as absent.
    ''' </summary>
    Function FileEx(ByVal Soubor As String) As Integer
        On Error GoTo Err_listZ
1:
        Dim iAtr As Integer = 0
2:
        iAtr = GetAttr(Soubor)
4:
        FileEx = 1
5:
        Exit Function
Err_listZ:
6:
        FileEx = 0
    End Function

    Public Sub overKEY()
        On Error GoTo Err_listZ
        Dim znaka As Integer
        Dim file As Integer = FreeFile()
        Dim line1 As String = ""

        Dim line2 As String = ""
        Dim line3 As String = ""
1:
        ' Ends the process through End before any file read or registry write.
        If FileEx("c:\MIBEVEL\TORLALIX\licence.torlalix") = 0 Then
            MsgBox("Program není správně nainstalován.", vbCritical, "KONEC")
            End
        End If

        FileOpen(file, "c:\MIBEVEL\TORLALIX\licence.torlalix", OpenMode.Input)

        Input(file, line1)
        Input(file, line2)
        Input(file, line3)

        FileClose(file)
        Dim Crc As String
        ' The checksum covers the first two lines joined without a separator.
        Crc = fKontrolniSoucet(line1 + line2)

        If line3 = Crc Then
            'licence je správná
            znaka = InStrRev(line2, "ElektroBasic", -1, CompareMethod.Text)
            If znaka > 0 Then
2:
                pubLicence = line1
                'ověření, že jde o ElektroBasic
            Else
3:
                pubLicence = "neregistrovaná aplikace"
                pocitadloKonce()
            End If
        Else
4:
            pubLicence = "neregistrovaná aplikace"
            pocitadloKonce()
        End If

        ' Runs after either branch unless pocitadloKonce has already ended the program.
        SaveSetting("Microsoft", "KS", "VYSLEDEK", "")
        SaveSetting("Microsoft", "KS", "ZDROJ", "")
        SaveSetting("Microsoft", "KS", "HOTOVO", "")

        Exit Sub

Err_listZ:
        MsgBox(Err.Description, vbCritical, "Chyba")
        End

    End Sub

    ''' <summary>
    ''' Sums each character code times its zero-based position, so the first character adds nothing.
    ''' Each decimal digit d of the sum is then replaced by 10 − d and the result reversed. For
    ''' "AB", 66×1 = 66 becomes "44". A digit 0 becomes "10"; any error gives "xxx".
    ''' </summary>
    Private Function fKontrolniSoucet(doKS As String) As String
        On Error GoTo Err_KOntSo
        Dim i As Long
        Dim j As Long
        Dim V As Long = 0, Y As String

        Dim X As String
        'musím připočíst kontrolní součet
        For i = 0 To Len(doKS) - 1
            V = V + UCase(Asc(doKS(i))) * i
        Next
        Y = Convert.ToString(V)
        X = ""
        For j = 0 To Len(Y) - 1
            X = X & 10 - Val(Y(j))
        Next
        fKontrolniSoucet = StrReverse(X)

        Exit Function
Err_KOntSo:
        fKontrolniSoucet = "xxx"
    End Function


    Public Sub pocitadloKonce()
TOP:
        On Error Resume Next
2:
        Dim pouziti As Integer

3:
        Dim kodAppliace As String
4:
        Dim pocetVerej As Integer
5:
        Dim Y As Integer
        'maximum povolených spuštění
7:
        pocetVerej = 20
        'kód aplikace
8:
        kodAppliace = "EB"
        'zjištění aktuálního pužití

9:
        ' The stored value is the count plus 1240. An empty setting fails conversion, and Resume
        ' Next leaves pouziti at 0, so the first run saves 1241 and shows 19 remaining.
        pouziti = GetSetting("Microsoft", "System", "win@#002" & kodAppliace, "")

10:
        If pouziti > 0 Then
11:
            pouziti = pouziti - 1240
        End If

12:
        pouziti = pouziti + 1

13:
        SaveSetting("Microsoft", "System", "win@#002" & kodAppliace, pouziti + 1240)

14:
        Y = pocetVerej - pouziti
15:
        ' A stored value above 1260 makes Y negative, and one below 1240 makes Y exceed 20. Since
        ' TvrdyKonec ends the program, the closing message appears only for Y from 1 to 19.
        If Y < 0 Or Y > pocetVerej Then
16:
            'někdo operoval s clearEB nebo Updateem systému
17:
            MsgBox("Licence je poškozená", vbCritical, "Chyba")
18:
            TvrdyKonec()
        End If

19:
        If Y = 0 Then
20:
            MsgBox("Konec limitu demoverze. O licenci můžete zažádat na:" & vbNewLine & vbNewLine & "www.licence-eb.example" & vbNewLine & "info@licence-eb.example" & vbNewLine & "Tel.: 555 000 000", vbInformation, "Zbývá...")
21:
            TvrdyKonec()
        End If
29:
        MsgBox("Ještě máte " & Y & " spuštění demoverze. O licenci můžete zažádat na:" & vbNewLine & vbNewLine & "www.licence-eb.example" & vbNewLine & "info@licence-eb.example" & vbNewLine & "Tel.: 555 000 000", vbInformation, "Zbývá...")

    End Sub

    Public Function Licence()
        On Error Resume Next
        MsgBox("Vlastník licence: " & vbNewLine & pubLicence, vbInformation, "Vlastník licence")
    End Function

    ''' <summary>
    ''' Errors are ignored so that missing files do not prevent the final End.
    ''' </summary>
    Private Function TvrdyKonec()
        On Error Resume Next
        Kill("c:\MIBEVEL\ElektroBasic\Data.exe")
        Dim fso As Object
        fso = CreateObject("Scripting.FileSystemObject")
        fso.DeleteFolder("c:\MIBEVEL\ElektroBasic\Data")
        End
    End Function

End Module
