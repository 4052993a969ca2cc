' Handles the project file life cycle of the main form and its online version check. Open, Save
' and New resolve a file name, then PKC_Load or PKC_Save move values between the shared sDB_Field
' table and the form's input arrays, keyed by fixed row numbers: row 0 is the version, rows 1 to 6
' the description, rows 7 to 34 inputs 1 to 28, and row 35 the l2_auto flag. Loading or saving a
' real file updates sPKC_FileNameFull, the title bar and the four-entry recent list. UpdateCheck
' only starts navigation, and the DocumentCompleted handler later parses the reply.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.IO

Partial Public Class frm_pkc_main
    Inherits System.Windows.Forms.Form

    Private Sub PKC_OpenFileDialog()
        ' When bExpired is set the dialog never opens, so nothing is loaded.
        If bExpired = True Then Exit Sub
        Using OpenFileDialog1 As New OpenFileDialog
            With OpenFileDialog1
                .Filter = sLX_General(20)
                .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
                .Title = sLX_General(21)
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The name is stored before loading, and PKC_Load stores it again for any file
                    ' other than the default one.
                    sPKC_FileNameFull = .FileName
                    sPKC_FileNameShort = Path.GetFileName(sPKC_FileNameFull)
                    PKC_Load(sPKC_FileNameFull)
                End If
            End With
        End Using
    End Sub

    Private Sub PKC_SaveFileDialog()
        If bExpired = True Then Exit Sub
        Using SaveFileDialog1 As New SaveFileDialog
            With SaveFileDialog1
                .Filter = sLX_General(20)
                .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
                .Title = sLX_General(22)
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The name is stored before saving, so a later PKC_FastSave reuses it without
                    ' asking.
                    sPKC_FileNameFull = .FileName
                    sPKC_FileNameShort = Path.GetFileName(sPKC_FileNameFull)
                    PKC_Save(sPKC_FileNameFull)
                End If
            End With
        End Using
    End Sub

    Private Sub Recent4_SortAndShow()
        ' Starting at 4 means the current file was not found among slots 0 to 3.
        Dim i As Integer = 4

        For ii = 0 To 3
            If sRecent4(ii) = sPKC_FileNameFull Then i = ii
        Next

        ' Moves the current file to slot 0 and shifts the slots above its old position down by
        ' one. For example, with [A,B,C,D] and C current, i is 2 and the list becomes [C,A,B,D]. A
        ' new file E gives [E,A,B,C], and D drops off.
        Select Case i
            Case 0
                ' Do nothing
            Case 1
                sRecent4(1) = sRecent4(0)
                sRecent4(0) = sPKC_FileNameFull
            Case 2
                sRecent4(2) = sRecent4(1)
                sRecent4(1) = sRecent4(0)
                sRecent4(0) = sPKC_FileNameFull
            Case 3, 4
                sRecent4(3) = sRecent4(2)
                sRecent4(2) = sRecent4(1)
                sRecent4(1) = sRecent4(0)
                sRecent4(0) = sPKC_FileNameFull
        End Select

        Recent4_Show()
    End Sub

    Private Sub Recent4_Show()
        ms_Recent0.Text = "1: " & sRecent4(0)
        ms_Recent1.Text = "2: " & sRecent4(1)
        ms_Recent2.Text = "3: " & sRecent4(2)
        ms_Recent3.Text = "4: " & sRecent4(3)
    End Sub

    Public Sub PKC_NewProject()
        If bExpired = True Then Exit Sub
        sPKC_FileNameFull = ""
        ' The default template is loaded as a V3 file like any other. Because its path matches the
        ' check in PKC_Load, it sets no file name and no recent entry.
        sFName = Application.StartupPath & "\data\default.pkc"
        PKC_Load(sFName)

        ' The description dialog opens only after the template values are in place.
        frm_basic_projectdescription.ShowDialog()
    End Sub

    Public Sub PKC_Load(sPKCFName As String)
        ' Laden der Daten + Anzeigen
        '-------------------------------------------------------

        ' wenn das PfannenDB ungültig geladen wird ist in RecordField(0.1) was drin, das geht sonst net!
        sDB_Field(0, 1) = ""
        ' Clearing the version cell first means a load that leaves it unwritten fails the V3
        ' check. Otherwise a "V3" left from an earlier file could pass.
        DB_Load(sPKCFName, vbTab)

        ' Only version "V3" files are accepted. On any other version the method exits before any
        ' field is copied, so the current inputs stay as they are.
        If sDB_Field(0, 1) <> "V3" Then
            MsgBox(sLX_MSG(114, 2) & vbNewLine & sLX_MSG(114, 3), MsgBoxStyle.Exclamation, sLX_MSG(114, 1))
            Exit Sub
        End If
        ' The flag stays False while fields and text boxes are filled, and becomes True only just
        ' before Berechnung.
        bStartLoadFinished = False

        For i = 1 To 6
            sPDescr(i - 1) = sDB_Field(i, 1)
        Next

        For i = 0 To 27
            sInput(i + 1) = sDB_Field(7 + i, 1)
        Next

        ' Each material block in sInput is an index followed by five user values. The fourth of
        ' those values is Re/Rm and the fifth is S, so the shaft block uses 11 to 16, the hub
        ' block 17 to 22 and the PF block 23 to 28.
        iMat_Index_Welle = CInt(Val(sInput(11)))
        dMat_Re_Rm_Welle = CDec(Val(sInput(15)))
        dMat_S_Welle = CDec(Val(sInput(16)))
        ' Decimal.ToString can produce a comma under some cultures, while Val only reads a period.
        ' The Replace keeps the text box value readable by Val again.
        TextBox_Input6.Text = Replace(dMat_S_Welle.ToString, ",", ".")
        For i = 1 To 5
            sUserMat_Welle(i) = sInput(11 + i)
        Next

        iMat_Index_Nabe = CInt(Val(sInput(17)))
        dMat_Re_Rm_Nabe = CDec(Val(sInput(21)))
        dMat_S_Nabe = CDec(Val(sInput(22)))
        TextBox_Input7.Text = Replace(dMat_S_Nabe.ToString, ",", ".")
        For i = 1 To 5
            sUserMat_Nabe(i) = sInput(17 + i)
        Next

        iMat_Index_PF = CInt(Val(sInput(23)))
        dMat_Re_Rm_PF = CDec(Val(sInput(27)))
        dMat_S_PF = CDec(Val(sInput(28)))
        TextBox_Input8.Text = Replace(dMat_S_PF.ToString, ",", ".")
        For i = 1 To 5
            sUserMat_PF(i) = sInput(23 + i)
        Next

        ' Values other than 0 or 1 leave bSet_L2_Auto at its previous setting.
        Select Case Val(sDB_Field(35, 1))
            Case 0
                bSet_L2_Auto = False
            Case 1
                bSet_L2_Auto = True
        End Select

        ' Only a file other than the default template sets the current name and the recent list.
        ' Loading the template leaves the title ending in " - ".
        If sPKCFName <> Application.StartupPath & "\data\default.pkc" Then
            sPKC_FileNameFull = sPKCFName
            sPKC_FileNameShort = Path.GetFileName(sPKC_FileNameFull)
            Me.Text = sLX_General(1) & " - " & sPKC_FileNameShort

            Recent4_SortAndShow()
        Else
            Me.Text = sLX_General(1) & " - "
        End If

        Input_Show()

        bStartLoadFinished = True

        Berechnung()
    End Sub

    Public Sub PKC_FastSave()
        If bExpired = True Then Exit Sub

        ' Berechnung runs the input check; if it reports an error, nothing is written.
        Berechnung()
        If iPKC_ErrNr > 0 Then Exit Sub

        ' Falls dia default.pkc.
        If Len(sPKC_FileNameFull) < 7 Then PKC_SaveFileDialog()

        PKC_Save(sPKC_FileNameFull)
    End Sub

    Public Sub PKC_Save(sPKCFName As String)
        ' Daten / Eingaben der Formularfelder in die Datenbank übertragen
        '-------------------------------------------------------
        If sPKCFName.Length < 7 Then Exit Sub

        sDB_Field(0, 0) = "PKC-Project File"
        sDB_Field(0, 1) = "V3"

        For i = 1 To 6
            sDB_Field(i, 0) = "pd_" & i.ToString & ":"
            sDB_Field(i, 1) = sPDescr(i - 1)
        Next

        For i = 0 To 27
            ' Empty inputs are written as "0" and also replaced in sInput itself, so the form's
            ' data changes as well.
            If sInput(1 + i) = "" Then sInput(1 + i) = "0"

            sDB_Field(7 + i, 0) = "pkcinp_" & (1 + i).ToString & ":"
            sDB_Field(7 + i, 1) = sInput(1 + i)
        Next

        sDB_Field(35, 0) = "l2_auto:"

        ' The Boolean is stored as "0" or "1", matching the Val test in PKC_Load.
        Select Case bSet_L2_Auto
            Case False
                sDB_Field(35, 1) = "0"
            Case True
                sDB_Field(35, 1) = "1"

        End Select

        DB_Save(sPKCFName, vbTab, 35, 1)

        If sPKCFName <> Application.StartupPath & "\data\default.pkc" Then
            sPKC_FileNameFull = sPKCFName
            sPKC_FileNameShort = Path.GetFileName(sPKC_FileNameFull)
            Me.Text = sLX_General(1) & " - " & sPKC_FileNameShort

            Recent4_SortAndShow()
        Else
            Me.Text = sLX_General(1) & " - "

        End If

        Recent4_SortAndShow()
    End Sub

    Private Sub ms_Help_MatUpdate_Click(sender As Object, e As EventArgs) Handles ms_Help_MatUpdate.Click
        If bExpired = True Then Exit Sub

        Using OpenFileDialog1 As New OpenFileDialog
            With OpenFileDialog1
                ' The dialog uses its own filter and title entries, and only the chosen path is
                ' passed on to Mat_Update.
                .Filter = sLX_General(23)
                .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
                .Title = sLX_General(24)
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Mat_Update(.FileName)
                End If
            End With
        End Using
    End Sub

    Public Sub UpdateCheck()

        ' Only starts the request. The reply is handled in WebBrowser1_DocumentCompleted, which
        ' overwrites sVC_Content with the returned text.
        WebBrowser1.Navigate("https://www.calcsoft.example/version/pkc.php?v=" & sVC_Content)

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        sVC_Content = ""
        sVC_Content = WebBrowser1.DocumentText

        iVC_StartPos = 0
        iVC_EndPos = 0
        ' Each field is wrapped in a marker letter. The value lies between the first and the last
        ' occurrence of that letter, so "V1.2V" gives "1.2". If the letter appears once or not at
        ' all, the end position stays 0 and parsing stops at LoadError.
        For ii = 1 To Len(sVC_Content)
            If Mid(sVC_Content, ii, 1) = "V" And iVC_StartPos = 0 Then
                iVC_StartPos = ii
            ElseIf Mid(sVC_Content, ii, 1) = "V" Then
                iVC_EndPos = ii
            End If
        Next
        If iVC_StartPos = 0 Or iVC_EndPos = 0 Then
            GoTo LoadError
        Else
            sVC_VersionServer = Mid(sVC_Content, iVC_StartPos + 1, iVC_EndPos - iVC_StartPos - 1)
        End If

        iVC_StartPos = 0
        iVC_EndPos = 0
        ' The same scan runs for P, U, N and B, each over the whole reply text.
        For ii = 1 To Len(sVC_Content)
            If Mid(sVC_Content, ii, 1) = "P" And iVC_StartPos = 0 Then
                iVC_StartPos = ii
            ElseIf Mid(sVC_Content, ii, 1) = "P" Then
                iVC_EndPos = ii
            End If
        Next
        If iVC_StartPos = 0 Or iVC_EndPos = 0 Then
            GoTo LoadError
        Else
            sVC_Price = Mid(sVC_Content, iVC_StartPos + 1, iVC_EndPos - iVC_StartPos - 1)
        End If

        iVC_StartPos = 0
        iVC_EndPos = 0
        For ii = 1 To Len(sVC_Content)
            If Mid(sVC_Content, ii, 1) = "U" And iVC_StartPos = 0 Then
                iVC_StartPos = ii
            ElseIf Mid(sVC_Content, ii, 1) = "U" Then
                iVC_EndPos = ii
            End If
        Next
        If iVC_StartPos = 0 Or iVC_EndPos = 0 Then
            GoTo LoadError
        Else
            sVC_UPrice = Mid(sVC_Content, iVC_StartPos + 1, iVC_EndPos - iVC_StartPos - 1)
        End If

        iVC_StartPos = 0
        iVC_EndPos = 0
        For ii = 1 To Len(sVC_Content)
            If Mid(sVC_Content, ii, 1) = "N" And iVC_StartPos = 0 Then
                iVC_StartPos = ii
            ElseIf Mid(sVC_Content, ii, 1) = "N" Then
                iVC_EndPos = ii
            End If
        Next
        If iVC_StartPos = 0 Or iVC_EndPos = 0 Then
            GoTo LoadError
        Else
            sVC_NN = Mid(sVC_Content, iVC_StartPos + 1, iVC_EndPos - iVC_StartPos - 1)
        End If

        iVC_StartPos = 0
        iVC_EndPos = 0
        For ii = 1 To Len(sVC_Content)
            If Mid(sVC_Content, ii, 1) = "B" And iVC_StartPos = 0 Then
                iVC_StartPos = ii
            ElseIf Mid(sVC_Content, ii, 1) = "B" Then
                iVC_EndPos = ii
            End If
        Next
        If iVC_StartPos = 0 Or iVC_EndPos = 0 Then
            GoTo LoadError
        Else
            sVC_Post = Mid(sVC_Content, iVC_StartPos + 1, iVC_EndPos - iVC_StartPos - 1)

            ' The ini file is saved only after all five values have been parsed.
            Ini_Save(sAppDataFolder & "\PKCalc\pkc.ini")

        End If

        ' Without bUpdateCheck_ShowMessage, the check ends silently once the values are stored.
        If bUpdateCheck_ShowMessage = False Then Exit Sub

        ' With matching versions, a message appears only for a manual check.
        If sVC_Version = sVC_VersionServer Then
            If bUpdateCheck_manuell = True Then
                MsgBox(sLX_MSG(107, 2) & sVC_Version & sLX_MSG(107, 3), MsgBoxStyle.Information, sLX_MSG(107, 1))
            End If
            Exit Sub
        End If

        ' Update wurde gefunden!
        If bShareware = False Then
            ' When the first two characters of both versions match, the shorter message is shown.
            ' Otherwise entries 6 and 7 are added. Shareware builds always get the shorter form.
            If Mid(sVC_Version, 1, 2) = Mid(sVC_VersionServer, 1, 2) Then
                MsgBox(sLX_MSG(108, 2) & sVC_Version & sLX_MSG(108, 3) & vbNewLine _
                       & sLX_MSG(108, 4) & sVC_VersionServer & sLX_MSG(108, 5) & vbNewLine _
                       & vbNewLine _
                       & sLX_MSG(108, 8),
                       MsgBoxStyle.Information, sLX_MSG(108, 1))
            Else
                MsgBox(sLX_MSG(108, 2) & sVC_Version & sLX_MSG(108, 3) & vbNewLine _
                       & sLX_MSG(108, 4) & sVC_VersionServer & sLX_MSG(108, 5) & vbNewLine _
                       & vbNewLine _
                       & sLX_MSG(108, 6) & vbNewLine & sLX_MSG(108, 7) & vbNewLine & sLX_MSG(108, 8),
                       MsgBoxStyle.Information, sLX_MSG(108, 1))
            End If
        Else
            MsgBox(sLX_MSG(108, 2) & sVC_Version & sLX_MSG(108, 3) & vbNewLine _
                   & sLX_MSG(108, 4) & sVC_VersionServer & sLX_MSG(108, 5) & vbNewLine _
                   & vbNewLine _
                   & sLX_MSG(108, 8),
                   MsgBoxStyle.Information, sLX_MSG(108, 1))
        End If

        Exit Sub
LoadError:
        ' A failed parse is reported only when the check was started manually. Automatic checks
        ' fail silently and save nothing.
        If bUpdateCheck_manuell = True Then
            MsgBox(sLX_MSG(109, 2), MsgBoxStyle.Information, sLX_MSG(109, 1))
        End If
    End Sub

End Class
