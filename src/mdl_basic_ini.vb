''' <summary>
''' Holds the program's saved settings and shared state, and moves them between tab-separated files
''' and module-level variables through the shared sDB_Field grid. DB_Load fills that grid and
''' DB_Save writes it. Each load routine calls DB_Load first and then copies rows out of sDB_Field,
''' and each save routine fills sDB_Field row by row before calling DB_Save, so the grid is shared
''' scratch space that any call in between overwrites. Registration reads and writes a separate
''' registration file and a registry value, compares them with a key derived from customer name and
''' number, and sets bShareware from the result. Language texts, info tables and the material
''' database are loaded from per-language or per-folder files into global arrays.
''' </summary>
Module mdl_basic_ini

    ''' <summary>
    ''' Filled from rows 0 to 2 of the settings file by Ini_Load, but Ini_Save writes row 0 from
    ''' Application.ProductVersion rather than sIni_Version, so the stored version follows the
    ''' running build.
    ''' </summary>
    Public sIni_Version As String
    Public sSerialNoIni As String
    Public sTStamp As String

    ''' <summary>
    ''' Run counter stored as text in row 3, and Val turns a missing or non-numeric entry into 0.
    ''' </summary>
    Public lRuns As Long

    ''' <summary>
    ''' Check_Culture sets this to "ger" or "eng", but Ini_Load replaces it with whatever row 4
    ''' holds. The language and info loaders use it as a folder name and a file-name part.
    ''' </summary>
    Public sLanguage As String

    Public sCultureLanguage As String

    ''' <summary>
    ''' Picks sLanguage from the first two letters of the current culture name: "de-DE" gives "de"
    ''' and so "ger", while "en-US" and "fr-FR" both fall through to "eng".
    ''' </summary>
    Public Sub Check_Culture()

        Dim ci As System.Globalization.CultureInfo

        ci = System.Globalization.CultureInfo.CurrentCulture

        sCultureLanguage = ci.ToString()

        Dim s As String
        s = sCultureLanguage.Substring(0, 2)


        If s = "de" Then
            sLanguage = "ger"
            Return
        End If

        sLanguage = "eng"

    End Sub

    ''' <summary>
    ''' Reads the settings file in a fixed row layout: rows 0 to 14 hold single settings, rows 15 to
    ''' 74 hold sixty column widths, rows 75 to 78 hold four recent entries and row 79 holds the
    ''' load-last flag. Only column 1 is read and the labels are never checked, so rows must stay in
    ''' the order Ini_Save writes them.
    ''' </summary>
    Public Sub Ini_Load(ByVal sFName As String)


        DB_Load(sFName, vbTab)

        sIni_Version = sDB_Field(0, 1)
        sSerialNoIni = sDB_Field(1, 1)
        sTStamp = sDB_Field(2, 1)

        lRuns = Val(sDB_Field(3, 1))

        sLanguage = sDB_Field(4, 1)

        ' Flag rows recognise only 0 and 1, and an empty field reads as 0 and so False. Any other
        ' number, such as 2, leaves the flag at its previous value.
        Select Case Val(sDB_Field(5, 1))
            Case 0 : bSetAutoUpdateCheck = False
            Case 1 : bSetAutoUpdateCheck = True
        End Select

        sVC_Price = sDB_Field(6, 1)
        sVC_UPrice = sDB_Field(7, 1)
        sVC_NN = sDB_Field(8, 1)
        sVC_Post = sDB_Field(9, 1)
        iDec = Val(sDB_Field(10, 1))

        sMatPath = sDB_Field(11, 1)

        Select Case Val(sDB_Field(12, 1))
            Case 0 : bMatWindow_maximized = False
            Case 1 : bMatWindow_maximized = True
        End Select

        iMatWindow_width = Val(sDB_Field(13, 1))
        iMatWindow_height = Val(sDB_Field(14, 1))

        Dim i As Integer

        ' Column i comes from row 15 + i, so i = 0 reads row 15 and i = 59 reads row 74, just
        ' before the recent-entries block at row 75.
        For i = 0 To 59
            iMat_ColWidth(i) = Val(sDB_Field(15 + i, 1))
        Next

        For i = 0 To 3
            sRecent4(i) = sDB_Field(75 + i, 1)
        Next

        Select Case Val(sDB_Field(79, 1))
            Case 0 : bLoadLast = False
            Case 1 : bLoadLast = True
        End Select

    End Sub

    ''' <summary>
    ''' Writes the same 80-row layout that Ini_Load reads, each row holding a label in column 0 and
    ''' a value in column 1.
    ''' </summary>
    Public Sub Ini_Save(ByVal sFName As String)

        sDB_Field(0, 0) = "pkc-version:" : sDB_Field(0, 1) = Application.ProductVersion
        sDB_Field(1, 0) = "serial-no.:" : sDB_Field(1, 1) = sSerialNoIni
        sDB_Field(2, 0) = "version:" : sDB_Field(2, 1) = sTStamp
        sDB_Field(3, 0) = "runs:" : sDB_Field(3, 1) = lRuns.ToString
        sDB_Field(4, 0) = "language:" : sDB_Field(4, 1) = sLanguage
        sDB_Field(5, 0) = "updatecheck:"

        Select Case bSetAutoUpdateCheck
            Case False : sDB_Field(5, 1) = "0"
            Case True : sDB_Field(5, 1) = "1"
        End Select

        sDB_Field(6, 0) = "price:" : sDB_Field(6, 1) = sVC_Price
        sDB_Field(7, 0) = "uprice:" : sDB_Field(7, 1) = sVC_UPrice
        sDB_Field(8, 0) = "c_o_d:" : sDB_Field(8, 1) = sVC_NN
        sDB_Field(9, 0) = "post:" : sDB_Field(9, 1) = sVC_Post
        sDB_Field(10, 0) = "dec:" : sDB_Field(10, 1) = iDec.ToString

        sDB_Field(11, 0) = "mat_path:" : sDB_Field(11, 1) = sMatPath

        sDB_Field(12, 0) = "mat_wmax:"
        ' The maximized flag comes from the live form's WindowState, not from
        ' bMatWindow_maximized, so it records the window as it is at save time.
        If frm_pkc_materials.WindowState = FormWindowState.Maximized Then
            sDB_Field(12, 1) = "1"
        Else
            sDB_Field(12, 1) = "0"
        End If

        sDB_Field(13, 0) = "mat_wwidth:" : sDB_Field(13, 1) = CStr(iMatWindow_width)
        sDB_Field(14, 0) = "mat_wheight:" : sDB_Field(14, 1) = CStr(iMatWindow_height)

        Dim i As Integer
        For i = 0 To 59
            sDB_Field(15 + i, 0) = "colw_" & i.ToString & ":" : sDB_Field(15 + i, 1) = iMat_ColWidth(i).ToString
        Next

        For i = 0 To 3
            sDB_Field(75 + i, 0) = "recent_" & i.ToString & ":" : sDB_Field(75 + i, 1) = sRecent4(i)
        Next

        sDB_Field(79, 0) = "loadlast:"
        Select Case bLoadLast
            Case False : sDB_Field(79, 1) = "0"
            Case True : sDB_Field(79, 1) = "1"
        End Select


        ' 79 and 1 are the highest row and column indices filled above. Adding a setting means
        ' raising 79 here and adding the matching read in Ini_Load at the same row.
        DB_Save(sFName, vbTab, 79, 1)

    End Sub

    ''' <summary>
    ''' Sets the two 75-character tables that Check_Version uses. A character found at position z of
    ''' sKey(1) is replaced by the character at position z of a rotated sKey(2), so both strings
    ''' must keep equal length.
    ''' </summary>
    Public Sub KeyField_Def()

        sKey(1) = "ABCDEFGHIJKLMNOPQRSTUVWXYZÄÖÜabcdefghijklmnopqrstuvwxyzäöü0123456789 ,.&-+ß"
        sKey(2) = "WQC1XA3FGHKSREXNYSD7CAJLVAQTL12ON7H24L1HX3ZUA2BKA35F6SLPEDF6LGP3D7GC7ZVB4TY"

    End Sub

    ''' <summary>
    ''' Decides whether the installation is registered. It loads the registration file, fits name,
    ''' number and key to fixed lengths, then tries each rotation of sKey(2) in turn, deriving a
    ''' 15-character key on every pass. It accepts only when that key matches the stored license key
    ''' and both serial strings, the registry one and sSerialNoIni, so Ini_Load must have run first.
    ''' On success sLicNr keeps the number of the pass that matched.
    ''' </summary>
    Public Sub Check_Version()

        'Licensecheck:

        sProductID = "PKC"

        Dim j As Integer
        Dim z As Integer
        Dim i0 As Integer
        Dim sStringTeilchen As String
        Dim sRegPath As String
        Dim sZeichen0 As String
        Dim sPassTeilA As String
        Dim sPassTeilB As String

        ' Assume unregistered; every early exit and every failed pass below leaves this True.
        bShareware = True

        sFName = sAppDataFolder & "\PKCalc\pkcreg.ini"

        DB_Load(sFName, vbTab)

        sKdName = sDB_Field(0, 1)
        sKdNr = sDB_Field(1, 1)
        sLicenseKey = sDB_Field(2, 1)
        sLicenseDate = sDB_Field(3, 1)

        sLicenseDate2 = ""

        ' Reverses Create_LicenseDate by subtracting 17 from each of the ten character codes and
        ' forcing positions 3 and 6 to code 46, a period, giving a dd.mm.yyyy-shaped string.
        For i = 1 To 10
            sStringTeilchen = Mid(sLicenseDate, i, 1)
            j = Asc(sStringTeilchen) - 17
            If i = 3 Then j = 46
            If i = 6 Then j = 46
            sLicenseDate2 = sLicenseDate2 & Chr(j)
        Next

        ' The name is padded with spaces and cut to exactly seven characters, so a four-letter
        ' name gains three spaces. Number and key are only cut, never padded: if they are shorter
        ' than 5 or 15 characters the sub exits still unregistered.
        If Len(sKdName) < 7 Then
            sKdName = sKdName & Left("        ", 7 - sKdName.Length)
        End If
        sKdName7 = Left(sKdName, 7)
        If Len(sKdNr) < 5 Then
            Exit Sub
        End If
        sKdNr = Left(sKdNr, 5)
        If Len(sLicenseKey) < 15 Then
            Exit Sub
        End If
        sLicenseKey = Left(sLicenseKey, 15)

        iLKey = sKey(2).Length

        iPass = 0
StartRegLoop:
        ' The 3-letter product ID plus the 7-character name and the 5-character number make the 15
        ' characters the mapping loop reads. It is rebuilt on each pass because the mapping below
        ' overwrites sProdKey.
        sProdKey = sProductID & sKdName7 & sKdNr

        ' Rotates sKey(2) right by iPass characters before iPass is increased. On the first pass
        ' iPass is 0 and sXKey equals sKey(2); on the second the last character moves to the
        ' front.
        sPassTeilA = sKey(2).Substring(iLKey - iPass, iPass)
        sPassTeilB = sKey(2).Substring(0, iLKey - iPass)

        sXKey = sPassTeilA & sPassTeilB

        iPass = iPass + 1
        ' Str gives a leading space for positive numbers, for example " 3"; SW_Register reads it
        ' back with Val, which ignores the space.
        sLicNr = Str(iPass)

        sErfKey = ""
        ' Each of the 15 product-key characters is looked up in sKey(1), and a match adds the
        ' character at the same position of sXKey. A character absent from sKey(1) adds nothing,
        ' so sErfKey comes out shorter than 15 characters.
        For j = 1 To 15
            For z = 1 To Len(sKey(1))
                If Mid(sProdKey, j, 1) = Mid(sKey(1), z, 1) Then sErfKey = sErfKey & Mid(sXKey, z, 1)
            Next
        Next

        sProdKey = sErfKey

        ' Fixed permutation of the 15 mapped characters; changing this order changes every derived
        ' key, so stored license keys would no longer match.
        sErfKey = ""
        sErfKey = sErfKey & (Mid(sProdKey, 6, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 3, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 9, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 11, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 5, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 1, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 10, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 13, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 2, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 15, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 12, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 4, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 8, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 14, 1))
        sErfKey = sErfKey & (Mid(sProdKey, 7, 1))

        'regkey prüfen

        For i = 1 To 15

            ' A mismatch at any of the 15 positions abandons this pass and moves on to the next
            ' rotation.
            If Mid(sErfKey, i, 1) = Mid(sLicenseKey, i, 1) Then
                GoTo Next_RegKeyCheck
            Else
                GoTo NextPass_RegKeyCheck
            End If

Next_RegKeyCheck:

        Next

        sRegPath = "HKEY_CURRENT_USER\Software\LORMELIN\PKCalc\"
        ' Reads the serial written by SW_Register, with a default supplied when the value is
        ' absent.
        sSerialNoReg = My.Computer.Registry.GetValue(sRegPath, "SerialNo", "000000000000000000000000000000")

        j = 0

        sZeichen0 = ""
        i0 = 0

        ' Takes 15 two-character slices at positions 1, 3, ... 29, turns each into a number and
        ' compares its character with the matching sErfKey position. The pairing assumes each code
        ' has two digits, as letters and digits do, for example "A" stored as 65.
        For i = 1 To 29 Step 2
            j = j + 1
            sZeichen0 = Mid(sSerialNoReg, i, 2)
            sZeichen0 = Trim(sZeichen0)
            i0 = Val(sZeichen0)
            If Chr(i0) = Mid(sErfKey, j, 1) Then
            Else : GoTo NextPass_RegKeyCheck
            End If
        Next


        j = 0

        sZeichen0 = ""
        i0 = 0

        ' Same check against the serial copied into the settings file, so the registry and the
        ' settings file must both agree with the derived key.
        For i = 1 To 29 Step 2
            j = j + 1
            sZeichen0 = Mid(sSerialNoIni, i, 2)
            sZeichen0 = Trim(sZeichen0)
            i0 = Val(sZeichen0)
            If Chr(i0) = Mid(sErfKey, j, 1) Then
            Else : GoTo NextPass_RegKeyCheck
            End If
        Next
        ' Only reached when the license key and both serials matched on the same pass.
        bShareware = False
        Exit Sub

' Allows at most 75 passes, one per rotation of the 75-character sKey(2); after the last one the
' sub ends with bShareware still True.
NextPass_RegKeyCheck:
        If iPass >= 75 Then
            'Freischaltung nicht erfolgreich!
        Else
            GoTo StartRegLoop
        End If
    End Sub

    ''' <summary>
    ''' Encodes today's short date into sLicenseDate by adding 17 to each of the first ten character
    ''' codes and putting codes 75 and 88 at positions 3 and 6. With a date such as 05.03.2024, "0"
    ''' (code 48) becomes code 65, "A". It reads exactly ten characters, so it relies on a
    ''' ten-character short date format.
    ''' </summary>
    Public Sub Create_LicenseDate()

        'aktuelles reg-datum anlegen


        Dim k As Integer
        Dim sActNow As String
        Dim sStringTeilchen As String
        sActNow = Now.ToShortDateString
        sLicenseDate = ""

        For i = 1 To 10
            sStringTeilchen = Mid(sActNow, i, 1)
            k = Asc(sStringTeilchen) + 17
            If i = 3 Then k = 75
            If i = 6 Then k = 88
            sLicenseDate = sLicenseDate & Chr(k)
        Next

    End Sub

    ''' <summary>
    ''' Decodes sLicenseDate the same way Check_Version does and counts the days from today to that
    ''' date. A negative count means the date has passed; this sub only ever sets the flag to True
    ''' and never resets it.
    ''' </summary>
    Public Sub Check_STE_LicExpired()

        sLicenseDate2 = ""

        Dim j As Integer
        Dim sStringTeilchen As String

        For i = 1 To 10
            sStringTeilchen = Mid(sLicenseDate, i, 1)
            j = Asc(sStringTeilchen) - 17
            If i = 3 Then j = 46
            If i = 6 Then j = 46
            sLicenseDate2 = sLicenseDate2 & Chr(j)
        Next

        lDateDiff = DateDiff("d", Now.ToLongDateString, sLicenseDate2)

        If lDateDiff < 0 Then bLic_STE_Expired = True


    End Sub

    ''' <summary>
    ''' Stores a registration using the sLicNr, sKdName, sKdNr and sLicenseKey left by
    ''' Check_Version. For pass 71 it takes a limit date from a downloaded file named after the
    ''' customer number; otherwise it stamps today's date. It then writes the registration file, the
    ''' registry serial, the settings file and the order file, and clears bShareware.
    ''' </summary>
    Public Sub SW_Register()

        sSerialNoReg = ""

        Dim sPath As String
        Dim lByteValue As Long
        Dim sChar1 As String
        Dim sChar2 As String

        If Val(sLicNr) = 71 Then

            Dim mywebclient As New System.Net.WebClient
            Dim leads As String
            leads = ""
            Try
                leads = mywebclient.DownloadString("http://www.lormelin.example/liclimit/kd" & sKdNr & ".txt")
                ' Ten characters starting at the third character of the download become the
                ' encoded date. An expired date sets bLic_STE_CheckError, but the steps below
                ' still run.
                sLicenseDate = Mid(leads, 3, 10)
                bLic_STE_CheckError = False

                Check_STE_LicExpired()
                If bLic_STE_Expired = True Then bLic_STE_CheckError = True

            Catch
                ' A failed download shows message 109 and exits before any file or registry value
                ' is written.
                MsgBox(sLX_MSG(109, 2), vbInformation, sLX_MSG(109, 1))
                bLic_STE_CheckError = True
                Exit Sub
            End Try

        Else
            Create_LicenseDate()
        End If

        sDB_Field(0, 0) = "name:" : sDB_Field(0, 1) = sKdName
        sDB_Field(1, 0) = "c-no.:" : sDB_Field(1, 1) = sKdNr
        sDB_Field(2, 0) = "code:" : sDB_Field(2, 1) = sLicenseKey
        sDB_Field(3, 0) = "lic:" : sDB_Field(3, 1) = sLicenseDate

        sFName = sAppDataFolder & "\PKCalc\pkcreg.ini"
        DB_Save(sFName, vbTab, 3, 1)

        'ascii zurückrechnen und in reg speichern

        For i = 1 To 15
            ' Builds the serial from the decimal code of each of the 15 key characters with Str's
            ' leading space trimmed, so "A" then "7" give "6555". Check_Version reads it back in
            ' two-character slices.
            lByteValue = Asc(Mid(sLicenseKey, i, 1))
            sChar1 = Str(lByteValue)
            sChar2 = Trim(sChar1)
            sSerialNoReg = sSerialNoReg & sChar2
        Next

        sPath = "HKEY_CURRENT_USER\Software\LORMELIN\PKCalc\"
        My.Computer.Registry.SetValue(sPath, "SerialNo", sSerialNoReg)

        sFName = sAppDataFolder & "\PKCalc\pkcreg.ini"
        ' Reloads the registration file to confirm the key was written. A mismatch only sets
        ' bLicWriteError and does not stop the steps that follow.
        DB_Load(sFName, vbTab)
        If sLicenseKey <> sDB_Field(2, 1) Then
            bLicWriteError = True
        End If

        ' Ini_Save stores this in row 1, where the second serial check in Check_Version looks for
        ' it.
        sSerialNoIni = sSerialNoReg

        sFName = sAppDataFolder & "\PKCalc\pkc.ini"

        Ini_Save(sFName)

        bShareware = False

        sOA_KdNr = sKdNr

        sOA_Register = sKdName

        ' Order_Save writes every sOA_ field, so the number and name set just above are saved
        ' together with whatever address data is already loaded.
        Call Order_Save()

        Exit Sub

    End Sub

    ''' <summary>
    ''' Reads rows 0 to 10 of the order file in the same order Order_Save writes them.
    ''' </summary>
    Public Sub Order_Load()

        sFName = sAppDataFolder & "\order.ini"

        DB_Load(sFName, vbTab)

        sOA_KdNr = sDB_Field(0, 1)
        sOA_Company = sDB_Field(1, 1)
        sOA_Anrede = sDB_Field(2, 1)
        sOA_Vorname = sDB_Field(3, 1)
        sOA_Name = sDB_Field(4, 1)
        sOA_Street = sDB_Field(5, 1)
        sOA_ZIP = sDB_Field(6, 1)
        sOA_City = sDB_Field(7, 1)
        sOA_Country = sDB_Field(8, 1)
        sOA_Email = sDB_Field(9, 1)
        sOA_Register = sDB_Field(10, 1)

    End Sub

    Public Sub Order_Save()

        sDB_Field(0, 0) = "c-no:" : sDB_Field(0, 1) = sOA_KdNr
        sDB_Field(1, 0) = "company:" : sDB_Field(1, 1) = sOA_Company
        sDB_Field(2, 0) = "title:" : sDB_Field(2, 1) = sOA_Anrede
        sDB_Field(3, 0) = "name:" : sDB_Field(3, 1) = sOA_Vorname
        sDB_Field(4, 0) = "surname:" : sDB_Field(4, 1) = sOA_Name
        sDB_Field(5, 0) = "street:" : sDB_Field(5, 1) = sOA_Street
        sDB_Field(6, 0) = "zip-code:" : sDB_Field(6, 1) = sOA_ZIP
        sDB_Field(7, 0) = "city:" : sDB_Field(7, 1) = sOA_City
        sDB_Field(8, 0) = "country:" : sDB_Field(8, 1) = sOA_Country
        sDB_Field(9, 0) = "email:" : sDB_Field(9, 1) = sOA_Email
        sDB_Field(10, 0) = "regname:" : sDB_Field(10, 1) = sOA_Register

        sFName = sAppDataFolder & "\order.ini"

        DB_Save(sFName, vbTab, 10, 1)

    End Sub

    ''' <summary>
    ''' Opens the file through its associated program, using the language code followed by entry 14
    ''' of the general texts as the path, so LanguageFile_Load must have run first. Any failure
    ''' shows message 105.
    ''' </summary>
    Public Sub BASIC_ShowHelpFile()

        Try
            System.Diagnostics.Process.Start(sLanguage & sLX_General(14))

        Catch ex As System.Exception
            MsgBox(sLX_MSG(105, 2), vbCritical, sLX_MSG(105, 1))
            Exit Sub

        End Try

    End Sub

    Public Sub BASIC_ShowLicenseText()

        Try
            System.Diagnostics.Process.Start(sLanguage & sLX_General(15))

        Catch ex As System.Exception
            MsgBox(sLX_MSG(106, 2), vbCritical, sLX_MSG(106, 1))
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Same pattern with general entry 13; on failure it shows message 106, the same message the
    ''' license text uses.
    ''' </summary>
    Public Sub BASIC_ShowOrderForm()

        Try
            System.Diagnostics.Process.Start(sLanguage & sLX_General(13))

        Catch ex As System.Exception
            MsgBox(sLX_MSG(106, 2), vbCritical, sLX_MSG(106, 1))
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Loads the language file into a local table and walks it forward as a chain of sections. Each
    ''' header row has a marker in column 0 and an entry count in column 1, followed by that many
    ''' rows. Sections must appear in exactly this order: a header that doesn't match keeps the
    ''' previous count, and a wrong count shifts every later section.
    ''' </summary>
    Public Sub LanguageFile_Load()

        Dim sLX(999, 2) As String

        sFName = Application.StartupPath & "\" & sLanguage & "\pkc_" & sLanguage & ".txt"

        DB_Load(sFName, vbTab)

        For i = 0 To iDB_Field_ZeilenCount
            For k = 0 To 1
                sLX(i, k) = sDB_Field(i, k)
                ' Removes a leading line-feed character (code 10) from column 0 so the marker
                ' comparisons below can match.
                If k = 0 AndAlso Asc(Mid(sLX(i, k), 1, 1)) = 10 Then
                    sLX(i, k) = Mid(sLX(i, k), 2, Len(sLX(i, k)) - 1)
                End If
            Next
        Next

        Dim iLine As Integer
        Dim iAnz As Integer

        iLine = 0
        iAnz = 0
        Dim iIndex As Integer

        If Mid(sLX(iLine, 0), 1) = "[[[General]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        ' Entries fill indices from 1; with a count of 20 this section uses rows 1 to 20, and the
        ' next header sits at row 21.
        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_General(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        If Mid(sLX(iLine, 0), 1) = "[[[Register_Header_Label_Buttons]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_Register_Header_Label_Buttons(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        If Mid(sLX(iLine, 0), 1) = "[[[Order_Assistant]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_OrderAssistant(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        If Mid(sLX(iLine, 0), 1) = "[[[Settings_Header_Label_Buttons]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_Settings_Header_Label_Buttons(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        'sLX_Main_MenuBar
        If Mid(sLX(iLine, 0), 1) = "[[[Main_MenuBar]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            ' Menu-bar rows carry their own target index in column 0, so entries may be sparse or
            ' out of order, unlike the sections filled by position.
            iIndex = CInt(Val(sLX(iLine, 0)))
            sLX_Main_MenuBar(iIndex) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        If Mid(sLX(iLine, 0), 1) = "[[[Main_ToolBar]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_Main_ToolBar(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        If Mid(sLX(iLine, 0), 1) = "[[[Main_Header_Label_Buttons]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_Main_Header_Label_Buttons(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        If Mid(sLX(iLine, 0), 1) = "[[[Input_Label]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_InputLabel(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        If Mid(sLX(iLine, 0), 1) = "[[[Geo_Label]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_GeoLabel(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        If Mid(sLX(iLine, 0), 1) = "[[[Mat_Label]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_MatLabel(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        If Mid(sLX(iLine, 0), 1) = "[[[Results]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_Results(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        If Mid(sLX(iLine, 0), 1) = "[[[PKC_Print]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_PrintProject(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        'sLX_Mat_MenuStrip
        If Mid(sLX(iLine, 0), 1) = "[[[Mat_MenuStrip]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            iIndex = CInt(Val(sLX(iLine, 0)))
            sLX_Mat_MenuStrip(iIndex) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        'sLX_Mat_ToolStrip
        If Mid(sLX(iLine, 0), 1) = "[[[Mat_ToolStrip]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_Mat_ToolStrip(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        'sLX_Mat_Header_Label
        If Mid(sLX(iLine, 0), 1) = "[[[Mat_Header_Label]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_Mat_Header_Label(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        'sLX_Mat_Buttons

        If Mid(sLX(iLine, 0), 1) = "[[[Mat_Buttons]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_Mat_Buttons(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        'sLX_Mat_DGV_Columns

        If Mid(sLX(iLine, 0), 1) = "[[[Mat_DGV_Columns]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_Mat_DGV_Columns(i) = sLX(iLine, 1)
        Next

        iLine = iLine + 1

        '[[[ProjectDescription]]]

        If Mid(sLX(iLine, 0), 1) = "[[[ProjectDescription]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz
            iLine = iLine + 1
            sLX_PDescr(i) = sLX(iLine, 1)
        Next

        '[[[MSG]]]

        iLine = iLine + 1

        Dim z As Integer

        If Mid(sLX(iLine, 0), 1) = "[[[MSG]]]" Then iAnz = CInt(Val(sLX(iLine, 1)))

        For i = 1 To iAnz

            iLine = iLine + 1
            ' Each message header gives the message number in column 0 and its number of parts in
            ' column 1, and that many rows follow as parts 1, 2 and so on. The MsgBox calls in
            ' this module use part 2 as the text and part 1 as the title.
            z = CInt(Int(Val(sLX(iLine, 0)))) 'z entspricht dem laufenden Index des 1. Multiindex.

            For k = 1 To CInt(Int(Val(sLX(iLine, 1))))

                iLine = iLine + 1
                sLX_MSG(z, k) = sLX(iLine, 1)

            Next

        Next

    End Sub

    ''' <summary>
    ''' Copies mat.rdb from the given folder into sMat, shifting rows so they start at 1. It then
    ''' builds sMatFav for the same number of rows from matfav.rdb, keeping a flag only when it is 1
    ''' and storing 0 otherwise.
    ''' </summary>
    Public Sub Mat_Load(ByVal sML_Path As String)

        Dim iFav As Integer
        Dim iFavIni As Integer

        iFavIni = 0

        'mat

        sFName = sML_Path & "\mat.rdb"

        DB_Load(sFName, vbTab)

        ' The row counter is used as the last row index, so adding 1 gives the number of
        ' materials. The column counter is used directly as the last column index.
        iMatAnz = iDB_Field_ZeilenCount + 1
        iMatColAnz = iDB_Field_SpaltenCount

        Dim i As Integer, k As Integer

        For i = 1 To iMatAnz
            For k = 0 To iMatColAnz
                sMat(i, k) = sDB_Field(i - 1, k)
            Next
        Next

        'matfav

        sFName = sML_Path & "\matfav.rdb"

        DB_Load(sFName, vbTab)

        ' Favourites are read for as many rows as the material file has, so both files are
        ' expected to have matching row counts.
        For iFav = 1 To iMatAnz
            sMatFav(iFav, 0) = iFav.ToString
            If Val(sDB_Field(iFav - 1, 1)) = 1 Then
                sMatFav(iFav, 1) = sDB_Field(iFav - 1, 1)
            Else
                sMatFav(iFav, 1) = iFavIni.ToString
            End If
        Next

    End Sub

    ''' <summary>
    ''' The backup has to be written first, because DB_Load below replaces sDB_Field and the row and
    ''' column counts that Mat_Save reads.
    ''' </summary>
    Public Sub Mat_Update(ByVal sMatMat As String)

        Dim a As Integer, b As Integer

        Mat_Save(sMatPath & "\mat.bak")

        DB_Load(sMatMat, vbTab)

        iMatAnz = iDB_Field_ZeilenCount + 1
        iMatColAnz = iDB_Field_SpaltenCount

        For a = 1 To iMatAnz
            For b = 0 To iMatColAnz
                sMat(a, b) = sDB_Field(a - 1, b)
            Next
        Next

        Call Mat_Save(sMatPath & "\mat.rdb")

        ' Favourite flags stay tied to row positions, so after an update row n keeps the flag row
        ' n had before.
        Call MatFav_Save()

        MsgBox("Materialdatenbank wurde aktualisiert!" & vbNewLine & iMatAnz.ToString & " Datensätze enthalten.")

    End Sub

    ''' <summary>
    ''' Copies sMat rows 1 to iMatAnz into grid rows 0 to iMatAnz - 1. For example, 120 materials
    ''' with iMatColAnz = 10 are saved as rows 0 to 119 and columns 0 to 10.
    ''' </summary>
    Public Sub Mat_Save(ByVal sMatFile As String)

        sFName = sMatFile

        Dim i As Integer, k As Integer

        For i = 1 To iMatAnz
            For k = 0 To iMatColAnz
                sDB_Field(i - 1, k) = sMat(i, k)
            Next
        Next

        DB_Save(sFName, vbTab, iMatAnz - 1, iMatColAnz)


    End Sub

    ''' <summary>
    ''' Writes one row per material, with the 1-based number in column 0 and 1 or 0 in column 1,
    ''' turning any other stored flag into 0.
    ''' </summary>
    Public Sub MatFav_Save()

        Dim iFav As Integer
        Dim iFavNo As Integer
        Dim iFavYes As Integer

        iFavNo = 0
        iFavYes = 1

        sFName = sMatPath & "\matfav.rdb"

        For iFav = 0 To iMatAnz - 1
            sDB_Field(iFav, 0) = (iFav + 1).ToString
            If Val(sMatFav(iFav + 1, 1)) = 1 Then
                sDB_Field(iFav, 1) = iFavYes.ToString
            Else
                sDB_Field(iFav, 1) = iFavNo.ToString
            End If
        Next

        DB_Save(sFName, vbTab, iMatAnz - 1, 1)

    End Sub

    ''' <summary>
    ''' Copies the first four columns of every row of the per-language info file into sInfo_cB,
    ''' keeping the same row numbers.
    ''' </summary>
    Public Sub Info_cB_Load()

        Dim iLine As Integer
        Dim kSpalte As Integer

        sFName = Application.StartupPath & "\" & sLanguage & "\info_cb_" & sLanguage & ".txt"

        DB_Load(sFName, vbTab)

        For iLine = 0 To iDB_Field_ZeilenCount
            For kSpalte = 0 To 3
                sInfo_cB(iLine, kSpalte) = sDB_Field(iLine, kSpalte)
            Next
        Next

    End Sub

    ''' <summary>
    ''' Same as Info_S's sibling loader, but copies three columns of the per-language file into
    ''' sInfo_S.
    ''' </summary>
    Public Sub Info_S_Load()

        Dim iLine As Integer
        Dim kSpalte As Integer

        sFName = Application.StartupPath & "\" & sLanguage & "\info_s_" & sLanguage & ".txt"

        DB_Load(sFName, vbTab)

        For iLine = 0 To iDB_Field_ZeilenCount
            For kSpalte = 0 To 2
                sInfo_S(iLine, kSpalte) = sDB_Field(iLine, kSpalte)
            Next
        Next

    End Sub

End Module
