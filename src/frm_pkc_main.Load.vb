' Runs the startup sequence of the main form and saves the settings again when it closes. Loading
' hides the form and points the working directory at the program folder. It then seeds the
' per-user data folder from the program's "ini" folder and reads and rewrites pkc.ini. Next it
' decides whether to deactivate features from the licence or trial dates and shows the intro
' dialog. Finally it shows the form, loads the material data and the last or default document, and
' recalculates.
Partial Public Class frm_pkc_main
    Inherits System.Windows.Forms.Form

#Region "--- Load ---"
    Private Sub frm_pkc_main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '-------------
        bStartLoadFinished = False
        ' The form stays hidden while the intro dialog is shown modally and only appears at
        ' Me.Show.
        Me.Hide()
        '-------------
        Dim bSharewareVersion As Boolean
        bSharewareVersion = True
        '-----
        ChDrive(Application.StartupPath)
        ChDir(Application.StartupPath)
        sVC_Version = Application.ProductVersion                'Read "Version" for Update-Check
        '-------------
        bShareware = bSharewareVersion
        '-------------
        Call KeyField_Def()
        ' Copying happens only when the target folder is missing, so settings the user already has
        ' are never overwritten.
        If FolderExists(sAppDataFolder) = False Then
            CopyFolder(Application.StartupPath + "\ini", sAppDataFolder, False, False)  'eingefügt am 07.04.2014, f. copy pkc.ini to PKCalc
        End If
        '-----
        If FolderExists(sAppDataFolder + "\PKCalc") = False Then
            CopyFolder(Application.StartupPath & "\ini\PKCalc", sAppDataFolder & "\PKCalc", True, True)
        End If
        '-----
        Call Ini_Load(sAppDataFolder + "\PKCalc\pkc.ini")
        '-----------------
        lRuns += 1
        ' lRuns comes from pkc.ini and is written back just below, so it equals 1 only when the
        ' stored count was 0; the trial timestamp and the material database are created on that
        ' run alone.
        If lRuns = 1 Then
            ' If Run-Nr. =  1
            sTStamp = Now.ToShortDateString.ToString
            sMatPath = sAppDataFolder
            ' The material database is rebuilt from the program's data folder only when mat.rdb is
            ' absent.
            If FileExists(sMatPath + "\mat.rdb") = False Then
                Call Mat_Load(Application.StartupPath + "\data")
                Call Mat_Save(sMatPath + "\mat.rdb")
                MatFav_Save()
            End If
        End If
        '-----------------
        Call Ini_Save(sAppDataFolder + "\PKCalc\pkc.ini")
        '-----------------
        Call DimLoad_PF()
        '-----------------
        Call Language_Set()
        If bSharewareVersion = True Then Call Check_Version()          'only for shareware, not for STE
        '---------------------------------------------------------
        If bShareware = False Then
            'PKCalc_STE
            If Val(sLicNr) = 71 Then
                ' The result is the number of days from today until sLicenseDate2, so 0 or more
                ' means the licence date has not passed yet.
                lDateDiff = DateDiff("d", Now.ToLongDateString, sLicenseDate2)
                If lDateDiff >= 0 Then
                    bLic_STE_Expired = False
                    ts_Activate.Visible = False
                    ts_OrderForm.Visible = False
                    ts_SeparatorX.Visible = False
                    ts_SharewareLabel.Visible = False
                Else
                    Call BASIC_Deactivating()
                    bLic_STE_Expired = True
                    ts_SharewareLabel.Text = sLX_General(19) + sLicenseDate2
                End If
            Else
                XHideActivate()
            End If
            '-----------
        Else
            ' PKCalc_SHA
            mDateDiff = DateDiff("d", sTStamp, Now.ToLongDateString)
            ' This gives the trial days left. A stamp set 10 days ago gives 20, which keeps the
            ' program active; 31 days ago gives -1 and deactivates it. A stamp dated in the future
            ' gives more than 30 and also deactivates it.
            iDateDiff = 30 - mDateDiff
            Select Case iDateDiff
                Case Is < 1
                    Call BASIC_Deactivating()


                Case Is > 30
                    Call BASIC_Deactivating()
            End Select
        End If
        '---------------------------------------------------------
        '--- Sprache muss auch bei STE eingeschaltet werden, Rest nur Shareware. 5.12.13 ---  !!! Problem bei k 1.1 liegt noch davor
        If bShareware = True Then Call Language_Set()

        If bShareware = True Then ms_Help_MatUpdate.Enabled = False
        '-------------
        frm_pkc_intro.ShowDialog()
        '-------------
        Me.Show()
        '-------------
        If Val(sLicNr) = 71 Then Me.Text = sLX_General(1) + " - " + sLX_General(16)
        '-----------------
        Mat_Load(sMatPath)
        '-----------------
        Call GFX_Forces_Show()
        '-----------------
        sPKC_FileNameFull = ""
        ' The most recent file is reopened only if it is enabled and its path is longer than 6
        ' characters; otherwise the bundled default.pkc is loaded.
        If bLoadLast = True And Len(sRecent4(0)) > 6 Then
            sPKC_FileNameFull = sRecent4(0)
            PKC_Load(sPKC_FileNameFull)
        Else
            sFName = Application.StartupPath + "\data\default.pkc"
            PKC_Load(sFName)
        End If
        '------------
        TB_Manager()
        SB_Manager()
        '------------
        bStartLoadFinished = True
        ' Berechnung runs only after bStartLoadFinished is True and the document and toolbars are
        ' in place.
        Berechnung()
        '--- Updatecheck ---
        If bSetAutoUpdateCheck = True Then
            ' These flags mark this update check as automatic and ask for a message to be shown.
            bUpdateCheck_manuell = False
            bUpdateCheck_ShowMessage = True
            WebBrowser1.Navigate("https://www.updates.example/version/pkc.php?v=" + sVC_Content)
        End If


    End Sub

    Private Sub frm_pkc_main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '------------
        sFName = sAppDataFolder + "\PKCalc\pkc.ini"
        ' Saving on close keeps lRuns, the trial stamp and other settings for the next start.
        Call Ini_Save(sFName)

    End Sub
#End Region

End Class
