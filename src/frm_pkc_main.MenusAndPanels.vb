' Applies the loaded language texts to the main window and wires its menus, toolbar, status bar,
' timer and input panels to the project's routines. Language_Set fills captions from the sLX_
' arrays after LanguageFile_Load, and SB_Manager builds status text from the same arrays, so it
' must run after them. The panel radio buttons keep the selection in the shared fields iRB_PFAnz,
' iRB_PFForm, iRB_PFDINBl and iRB_PFL, swap the picture, then call Berechnung. iDec (0 to 7)
' drives the decimal buttons, the status bar and Fill_DG. bExpired is set by the activation
' routines and read by Timer1_Tick.
Imports System.io
Imports System.Threading


Partial Public Class frm_pkc_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calls LanguageFile_Load, then copies fixed positions of the sLX_ arrays into captions and
    ''' tooltips, so reordering an array shifts every text taken from it. The settings handler calls
    ''' this again when the language changes.
    ''' </summary>
    Private Sub Language_Set()

        Call LanguageFile_Load()

        ' Val reads only the leading number of sLicNr. The title is replaced only when that number
        ' is exactly 71; otherwise Me.Text keeps its current value.
        If Val(sLicNr) = 71 Then
            Me.Text = sLX_General(1) & " - " & sLX_General(16)
        End If

        ms_File.Text = sLX_Main_MenuBar(1)
        ms_File_Copy.Text = sLX_Main_MenuBar(11)
        ms_File_Print.Text = sLX_Main_MenuBar(12)
        ms_File_PrintPreview.Text = sLX_Main_MenuBar(13)
        ms_File_Exit.Text = sLX_Main_MenuBar(14)
        ms_NewProject.Text = sLX_Main_MenuBar(15)
        ms_OpenFile.Text = sLX_Main_MenuBar(16)
        ms_SaveFile.Text = sLX_Main_MenuBar(17)
        ms_FileSaveAs.Text = sLX_Main_MenuBar(18)
        ms_ProjectDescription.Text = sLX_Main_MenuBar(19)

        ms_Settings.Text = sLX_Main_MenuBar(2)
        ms_Settings_Settings.Text = sLX_Main_MenuBar(21)

        ms_Help.Text = sLX_Main_MenuBar(3)
        ms_Help_ShowHelpfile.Text = sLX_Main_MenuBar(31)
        ms_Help_License.Text = sLX_Main_MenuBar(32)
        ms_Help_OrderForm.Text = sLX_Main_MenuBar(33)
        ms_Help_Activate.Text = sLX_Main_MenuBar(34)
        ms_Help_Intro.Text = sLX_Main_MenuBar(35)
        ms_Help_Homepage.Text = sLX_Main_MenuBar(36)
        ms_Help_CheckVersion.Text = sLX_Main_MenuBar(37)
        ms_Help_Info.Text = sLX_Main_MenuBar(38)
        ms_Help_MatUpdate.Text = sLX_Main_MenuBar(39)


        'Toolbar

        ts_OrderForm.Text = sLX_Main_ToolBar(1)
        ts_Activate.Text = sLX_Main_ToolBar(2)

        ' Below 1 and above 30 both give entries 3 and 4, and exactly 1 gives entries 3 and 5.
        ' From 2 to 30 the count is embedded: 12 gives entry 3 & entry 6 & "12" & entry 7.
        Select Case iDateDiff
            Case Is < 1
                ts_SharewareLabel.Text = sLX_Main_ToolBar(3) & sLX_Main_ToolBar(4)
            Case 1
                ts_SharewareLabel.Text = sLX_Main_ToolBar(3) & sLX_Main_ToolBar(5)
            Case 2 To 30
                ts_SharewareLabel.Text = sLX_Main_ToolBar(3) & sLX_Main_ToolBar(6) & iDateDiff.ToString & sLX_Main_ToolBar(7)
            Case Is > 30
                ts_SharewareLabel.Text = sLX_Main_ToolBar(3) & sLX_Main_ToolBar(4)
        End Select

        ' Toolbar tooltips reuse the menu bar entries, so a button and its matching menu item
        ' always show the same text.
        ts_Exit.ToolTipText = sLX_Main_MenuBar(14)

        ts_NewProject.ToolTipText = sLX_Main_MenuBar(15)
        ts_OpenFile.ToolTipText = sLX_Main_MenuBar(16)
        ts_SaveFile.ToolTipText = sLX_Main_MenuBar(17)
        ts_Print.ToolTipText = sLX_Main_MenuBar(12)

        ts_ShowHelpFile.ToolTipText = sLX_Main_MenuBar(31)

        ts_DecPlus.ToolTipText = sLX_Main_ToolBar(8)
        ts_DecMinus.ToolTipText = sLX_Main_ToolBar(9)


        'Header

        Label_HeadInput.Text = sLX_Main_Header_Label_Buttons(1)
        Label_HeadGeo.Text = sLX_Main_Header_Label_Buttons(2)
        Label_HeadDim.Text = sLX_Main_Header_Label_Buttons(3)
        Label_HeadMat.Text = sLX_Main_Header_Label_Buttons(4)
        Label_HeadResults.Text = sLX_Main_Header_Label_Buttons(5)

        btn_Calc.Text = sLX_Main_Header_Label_Buttons(6)
        btn_MatWelle.Text = sLX_Main_Header_Label_Buttons(7)
        btn_MatNabe.Text = sLX_Main_Header_Label_Buttons(8)
        btn_MatPF.Text = sLX_Main_Header_Label_Buttons(9)

        Label_Input1.Text = sLX_InputLabel(1)
        Label_Input2.Text = sLX_InputLabel(2)
        Label_Input3.Text = sLX_InputLabel(3)

        RadioButton_PF1x.Text = sLX_InputLabel(4)
        RadioButton_PF2x.Text = sLX_InputLabel(5)

        RadioButton_PFA.Text = sLX_InputLabel(6)
        RadioButton_PFB.Text = sLX_InputLabel(7)

        RadioButton_PFB1.Text = sLX_InputLabel(8)
        RadioButton_PFB2.Text = sLX_InputLabel(9)
        RadioButton_PFB3.Text = sLX_InputLabel(10)

        Label_Geo1.Text = sLX_GeoLabel(1)
        Label_Geo2.Text = sLX_GeoLabel(2)
        Label_Geo3.Text = sLX_GeoLabel(3)
        Label_Geo4.Text = sLX_GeoLabel(4)
        Label_Geo5.Text = sLX_GeoLabel(5)
        Label_Geo6.Text = sLX_GeoLabel(6)
        Label_Geo7.Text = sLX_GeoLabel(7)
        Label_Geo8.Text = sLX_GeoLabel(8)

        RadioButton_PFL_DIN.Text = sLX_GeoLabel(9)
        RadioButton_PFL_frei.Text = sLX_GeoLabel(10)

        ' Overrides the Label_Geo8 text set above: entry 8 when bSet_L2_Auto is True, entry 11
        ' otherwise. CheckBox_L2_free_CheckedChanged applies the same rule, so keep both places in
        ' step.
        If bSet_L2_Auto = True Then
            Label_Geo8.Text = sLX_GeoLabel(8)
        Else
            Label_Geo8.Text = sLX_GeoLabel(11)
        End If


        ' The three label pairs share entries 1 and 2 of sLX_MatLabel.
        Label_Mat1.Text = sLX_MatLabel(1)
        Label_Mat2.Text = sLX_MatLabel(2)
        Label_Mat3.Text = sLX_MatLabel(1)
        Label_Mat4.Text = sLX_MatLabel(2)
        Label_Mat5.Text = sLX_MatLabel(1)
        Label_Mat6.Text = sLX_MatLabel(2)

        ToolTip_Info_cB.SetToolTip(btn_Info_cB, sLX_Main_Header_Label_Buttons(13))
        ToolTip_MatWelle.SetToolTip(btn_MatWelle, sLX_Main_Header_Label_Buttons(14))
        ToolTip_MatNabe.SetToolTip(btn_MatNabe, sLX_Main_Header_Label_Buttons(15))
        ToolTip_MatPF.SetToolTip(btn_MatPF, sLX_Main_Header_Label_Buttons(16))
        ToolTip_L2_free.SetToolTip(CheckBox_L2_free, sLX_Main_Header_Label_Buttons(17))

        'STatusbar

        ToolStripStatusLabel_PF.ToolTipText = sLX_Main_Header_Label_Buttons(18)
        ToolStripStatusLabel_DS.ToolTipText = sLX_Main_Header_Label_Buttons(19)
        ToolStripStatusLabel_Date.ToolTipText = sLX_Main_Header_Label_Buttons(20)
        ToolStripStatusLabel_Time.ToolTipText = sLX_Main_Header_Label_Buttons(21)


        'MRU 

        Call Recent4_Show()

    End Sub
    ''' <summary>
    ''' Only the button at the limit that was reached is disabled: 0 disables DecMinus, 7 disables
    ''' DecPlus, and 1 to 6 enables both. Other values change nothing. The click handlers do not
    ''' clamp iDec, so this method is what keeps it within 0 to 7.
    ''' </summary>
    Sub TB_Manager()

        'Toolbar Button

        Select Case iDec
            Case 0
                ts_DecMinus.Enabled = False
            Case 1 To 6
                ts_DecMinus.Enabled = True
                ts_DecPlus.Enabled = True
            Case 7
                ts_DecPlus.Enabled = False
        End Select

    End Sub
    ''' <summary>
    ''' Rebuilds both status bar texts from iDec, the PF selection fields and the current geometry
    ''' labels. Call it after any of these change.
    ''' </summary>
    Sub SB_Manager()

        ' Starts empty, so a case that matches nothing in the Selects below adds nothing to the
        ' text.
        Dim sString As String = ""

        'Statusbar DS

        If iDec < 7 Then
            ' For example, iDec = 3 gives entry 11 & "3". A value of 7 shows entry 12 instead of a
            ' number.
            ToolStripStatusLabel_DS.Text = sLX_Main_Header_Label_Buttons(11) & iDec.ToString
        Else
            ToolStripStatusLabel_DS.Text = sLX_Main_Header_Label_Buttons(11) & sLX_Main_Header_Label_Buttons(12)
        End If

        Select Case iRB_PFAnz
            Case 1
                ' The index 15 + iRB_PFDINBl maps the values 1, 2 and 3 to sLX_Results entries 16,
                ' 17 and 18. A count of 2 prefixes the text with "2x ".
                sString = sLX_Results(15 + iRB_PFDINBl) & " - "
            Case 2
                sString = "2x " & sLX_Results(15 + iRB_PFDINBl) & " - "
        End Select

        Select Case iRB_PFForm
            Case 1
                sString = sString & "A "
            Case 2
                sString = sString & "B "
        End Select

        ' The final text is built only for iRB_PFL 1 or 2; any other value leaves the label
        ' unchanged. For example, iRB_PFAnz 2, iRB_PFDINBl 1, iRB_PFForm 2 and iRB_PFL 1 give "2x
        ' " & entry 16 & " - B " & B & " x " & H & " x " & L.
        Select Case iRB_PFL
            Case 1
                ToolStripStatusLabel_PF.Text = sString & Label_Geo_PFB.Text & " x " & Label_Geo_PFH.Text & " x " & Label_Geo_PFL.Text

            Case 2
                ' The free-length case shows Label_Geo_WL1 followed by sLX_Results entry 19
                ' instead of the value in Label_Geo_PFL.
                ToolStripStatusLabel_PF.Text = sString & Label_Geo_PFB.Text & " x " & Label_Geo_PFH.Text & " x " & Label_Geo_WL1.Text & sLX_Results(19)

        End Select


    End Sub
#Region "Menüleiste"

    ''' <summary>
    ''' Menu and toolbar handlers call the same PKC_ routines, so behaviour changes belong in those
    ''' routines rather than in the handlers.
    ''' </summary>
    Private Sub ms_NewProject_Click(sender As System.Object, e As System.EventArgs) Handles ms_NewProject.Click

        Call PKC_NewProject()

    End Sub
    Private Sub ms_OpenFile_Click(sender As System.Object, e As System.EventArgs) Handles ms_OpenFile.Click

        Call PKC_OpenFileDialog()

    End Sub
    Private Sub ms_SaveFile_Click(sender As System.Object, e As System.EventArgs) Handles ms_SaveFile.Click

        Call PKC_FastSave()

    End Sub
    Private Sub ms_FileSaveAs_Click(sender As System.Object, e As System.EventArgs) Handles ms_FileSaveAs.Click

        Call PKC_SaveFileDialog()

    End Sub
    Private Sub ms_ProjectDescription_Click(sender As System.Object, e As System.EventArgs) Handles ms_ProjectDescription.Click

        frm_basic_projectdescription.ShowDialog()

    End Sub
    Private Sub ms_File_Copy_Click(sender As System.Object, e As System.EventArgs) Handles ms_File_Copy.Click

        Call PKC_Copy()

    End Sub
    Private Sub ms_File_Print_Click(sender As System.Object, e As System.EventArgs) Handles ms_File_Print.Click

        Call PKC_Print()

    End Sub
    Private Sub ms_File_PrintPreview_Click(sender As System.Object, e As System.EventArgs) Handles ms_File_PrintPreview.Click

        Call PKC_PrintPreview()

    End Sub
    Private Sub ms_File_Exit_Click(sender As System.Object, e As System.EventArgs) Handles ms_File_Exit.Click
        ' Saves settings to pkc.ini under sAppDataFolder\PKCalc before End. End stops the program
        ' at once, so any exit work must come before it. ts_Exit_Click repeats these two steps.
        sFName = sAppDataFolder & "\PKCalc\pkc.ini"
        Call Ini_Save(sFName)
        End
    End Sub
    Private Sub ms_Recent0_Click(sender As System.Object, e As System.EventArgs) Handles ms_Recent0.Click

        ' An entry shorter than 7 characters counts as an empty slot and is ignored. Otherwise
        ' sPKC_FileNameFull is set first and then passed to PKC_Load. The four recent-file
        ' handlers differ only in the index.
        If Len(sRecent4(0)) < 7 Then Exit Sub
        sPKC_FileNameFull = sRecent4(0)
        Call PKC_Load(sPKC_FileNameFull)

    End Sub
    Private Sub ms_Recent1_Click(sender As System.Object, e As System.EventArgs) Handles ms_Recent1.Click

        If Len(sRecent4(1)) < 7 Then Exit Sub
        sPKC_FileNameFull = sRecent4(1)
        Call PKC_Load(sPKC_FileNameFull)

    End Sub
    Private Sub ms_Recent2_Click(sender As System.Object, e As System.EventArgs) Handles ms_Recent2.Click

        If Len(sRecent4(2)) < 7 Then Exit Sub
        sPKC_FileNameFull = sRecent4(2)
        Call PKC_Load(sPKC_FileNameFull)

    End Sub
    Private Sub ms_Recent3_Click(sender As System.Object, e As System.EventArgs) Handles ms_Recent3.Click

        If Len(sRecent4(3)) < 7 Then Exit Sub
        sPKC_FileNameFull = sRecent4(3)
        Call PKC_Load(sPKC_FileNameFull)

    End Sub
    Private Sub ms_Settings_Settings_Click(sender As System.Object, e As System.EventArgs) Handles ms_Settings_Settings.Click

        ' ShowDialog blocks until the settings form closes. The refresh below runs only if
        ' sLanguage now differs from sLangOld. Language_Set must come before SB_Manager, because
        ' SB_Manager reads the text arrays.
        frm_pkc_settings.ShowDialog()

        If sLanguage <> sLangOld Then

            Call Language_Set()
            Call Fill_DG()

            Call GFX_Forces_Show()
            Call SB_Manager()

        End If

    End Sub
    Private Sub ms_Help_ShowHelpfile_Click(sender As System.Object, e As System.EventArgs) Handles ms_Help_ShowHelpfile.Click

        Call BASIC_ShowHelpFile()


    End Sub
    Private Sub ms_Help_License_Click(sender As System.Object, e As System.EventArgs) Handles ms_Help_License.Click

        Call BASIC_ShowLicenseText()

    End Sub
    Private Sub ms_Help_OrderForm_Click(sender As System.Object, e As System.EventArgs) Handles ms_Help_OrderForm.Click

        ' Both flags are set before UpdateCheck runs, and the order form opens only after that
        ' call returns.
        bUpdateCheck_manuell = True
        bUpdateCheck_ShowMessage = False

        Call UpdateCheck()

        frm_pkc_orderform.ShowDialog()

    End Sub
    Private Sub ms_Help_Activate_Click(sender As System.Object, e As System.EventArgs) Handles ms_Help_Activate.Click

        frm_pkc_register.ShowDialog()
        ' bRegSuccess is read only after the modal dialog closes. On success XHideActivate hides
        ' the activation items and re-enables the controls.
        If bRegSuccess = True Then Call XHideActivate()

    End Sub
    Private Sub ms_Help_Intro_Click(sender As System.Object, e As System.EventArgs) Handles ms_Help_Intro.Click

        frm_pkc_intro.ShowDialog()

    End Sub
    Private Sub ms_Help_Homepage_Click(sender As System.Object, e As System.EventArgs) Handles ms_Help_Homepage.Click

        bUpdateCheck_manuell = True
        ' Opens the homepage with the system's default handler for the address.
        System.Diagnostics.Process.Start("https://www.calcsoft.example")

    End Sub
    Private Sub ms_Help_CheckVersion_Click(sender As System.Object, e As System.EventArgs) Handles ms_Help_CheckVersion.Click

        bUpdateCheck_manuell = True
        bUpdateCheck_ShowMessage = True

        ' Both flags are set to True before navigating. The query value v carries sVC_Content.
        ' Navigate returns at once, and the reply arrives through WebBrowser1 rather than in this
        ' method.
        WebBrowser1.Navigate("https://www.calcsoft.example/version/pkc.php?v=" & sVC_Content)

    End Sub
    Private Sub ms_Help_Info_Click(sender As System.Object, e As System.EventArgs) Handles ms_Help_Info.Click

        frm_pkc_info.ShowDialog()

    End Sub
#End Region
#Region "Toolstrip"
    Private Sub ts_Exit_Click(sender As System.Object, e As System.EventArgs) Handles ts_Exit.Click
        sFName = sAppDataFolder & "\PKCalc\pkc.ini"
        Call Ini_Save(sFName)
        End
    End Sub
    Private Sub ts_NewProject_Click(sender As System.Object, e As System.EventArgs) Handles ts_NewProject.Click

        Call PKC_NewProject()

    End Sub
    Private Sub ts_OpenFile_Click(sender As System.Object, e As System.EventArgs) Handles ts_OpenFile.Click

        Call PKC_OpenFileDialog()

    End Sub
    Private Sub ts_SaveFile_Click(sender As System.Object, e As System.EventArgs) Handles ts_SaveFile.Click

        Call PKC_FastSave()

    End Sub
    Private Sub ts_Print_Click(sender As System.Object, e As System.EventArgs) Handles ts_Print.Click

        Call PKC_Print()

    End Sub
    Private Sub ts_DecPlus_Click(sender As System.Object, e As System.EventArgs) Handles ts_DecPlus.Click
        iDec += 1
        Call SB_Manager()
        Call TB_Manager()
        Call Fill_DG()
    End Sub
    Private Sub ts_DecMinus_Click(sender As System.Object, e As System.EventArgs) Handles ts_DecMinus.Click
        iDec -= 1
        Call SB_Manager()
        Call TB_Manager()
        Call Fill_DG()
    End Sub
    Private Sub ts_ShowHelpFile_Click(sender As System.Object, e As System.EventArgs) Handles ts_ShowHelpFile.Click

        Call BASIC_ShowHelpFile()

    End Sub
    Private Sub ts_OrderForm_Click(sender As System.Object, e As System.EventArgs) Handles ts_OrderForm.Click

        frm_pkc_orderform.ShowDialog()

    End Sub
    Private Sub ts_Activate_Click(sender As System.Object, e As System.EventArgs) Handles ts_Activate.Click

        frm_pkc_register.ShowDialog()
        If bRegSuccess = True Then Call XHideActivate()

    End Sub

#End Region
#Region "Aktivieren"
    ''' <summary>
    ''' Sets bExpired, which makes Timer1_Tick blink the label. It disables calculation, the
    ''' material buttons, the File and Settings menus and four toolbar buttons. The Help menu stays
    ''' enabled.
    ''' </summary>
    Private Sub BASIC_Deactivating()

        bExpired = True

        btn_Calc.Enabled = False

        btn_MatWelle.Enabled = False
        btn_MatNabe.Enabled = False
        btn_MatPF.Enabled = False

        ms_File.Enabled = False
        ms_Settings.Enabled = False

        ts_NewProject.Enabled = False
        ts_OpenFile.Enabled = False
        ts_SaveFile.Enabled = False
        ts_Print.Enabled = False

    End Sub
    ''' <summary>
    ''' Reverses BASIC_Deactivating and also enables ms_Help_MatUpdate, which BASIC_Deactivating
    ''' leaves untouched.
    ''' </summary>
    Private Sub BASIC_Activating()

        bExpired = False

        btn_Calc.Enabled = True

        btn_MatWelle.Enabled = True
        btn_MatNabe.Enabled = True
        btn_MatPF.Enabled = True

        ms_File.Enabled = True
        ms_Settings.Enabled = True
        ms_Help_MatUpdate.Enabled = True

        ts_NewProject.Enabled = True
        ts_OpenFile.Enabled = True
        ts_SaveFile.Enabled = True
        ts_Print.Enabled = True

    End Sub
    ''' <summary>
    ''' Hides the order and activation items and the label, then calls BASIC_Activating so that
    ''' bExpired and the controls are reset too.
    ''' </summary>
    Private Sub XHideActivate()
        ts_Activate.Visible = False
        ts_OrderForm.Visible = False
        ts_SeparatorX.Visible = False
        ts_SharewareLabel.Visible = False
        ms_Help_Activate.Visible = False

        Call BASIC_Activating()

    End Sub
#End Region
#Region "Alle Timer"
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' The interval is reset on every tick, so every tick after the first comes one second
        ' apart, whatever interval was set at design time.
        Timer1.Interval = 1000

        ' The long date and time strings pass through Date variables by implicit conversion. The
        ' labels therefore show the Date's default string form for the current culture.
        Dim dsystemdate As Date = Now.ToLongDateString
        Dim dsystemtime As Date = Now.ToLongTimeString

        ToolStripStatusLabel_Date.Text = dsystemdate
        ToolStripStatusLabel_Time.Text = dsystemtime

        If bExpired = True Then

            ' The colour alternates between Firebrick and Red on each tick. If the label has any
            ' other colour, nothing changes and no blinking starts.
            Select Case ts_SharewareLabel.ForeColor
                Case Is = Color.Firebrick
                    ts_SharewareLabel.ForeColor = Color.Red

                Case Is = Color.Red
                    ts_SharewareLabel.ForeColor = Color.Firebrick
            End Select

        End If

    End Sub
#End Region

#Region "Päneele"
    Private Sub RadioButton_PF1x_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_PF1x.CheckedChanged

        ' Returns when iRB_PFAnz already holds this button's value, which skips reloading the
        ' bitmap and rerunning Berechnung. The other panel handlers use the same guard on their
        ' own field.
        If iRB_PFAnz = 1 Then Exit Sub
        iRB_PFAnz = 1
        ' The picture is loaded from the gfx folder under Application.StartupPath. If the file is
        ' missing, the Bitmap constructor throws.
        PictureBox_PF1x.Image = New System.Drawing.Bitmap(Application.StartupPath & "/gfx/pf1x.bmp")

        Call Berechnung()

    End Sub
    Private Sub RadioButton_PF2x_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_PF2x.CheckedChanged

        If iRB_PFAnz = 2 Then Exit Sub
        iRB_PFAnz = 2
        PictureBox_PF1x.Image = New System.Drawing.Bitmap(Application.StartupPath & "/gfx/pf2x.bmp")

        Call Berechnung()

    End Sub
    ''' <summary>
    ''' Toggles the pair, and the resulting CheckedChanged event runs the matching handler, so
    ''' clicking the picture works like clicking the button.
    ''' </summary>
    Private Sub PictureBox_PF1x_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox_PF1x.Click

        If RadioButton_PF1x.Checked = True Then
            RadioButton_PF2x.Checked = True
        Else
            RadioButton_PF1x.Checked = True
        End If

    End Sub
    Private Sub RadioButton_PFA_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_PFA.CheckedChanged

        If iRB_PFForm = 1 Then Exit Sub
        iRB_PFForm = 1
        PictureBox_PFA.Image = New System.Drawing.Bitmap(Application.StartupPath & "/gfx/pf_a.bmp")

        ' PF_GeoShow runs before Berechnung for both form choices.
        Call PF_GeoShow()

        Call Berechnung()

    End Sub
    Private Sub RadioButton_PFB_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_PFB.CheckedChanged

        If iRB_PFForm = 2 Then Exit Sub
        iRB_PFForm = 2
        PictureBox_PFA.Image = New System.Drawing.Bitmap(Application.StartupPath & "/gfx/pf_b.bmp")

        Call PF_GeoShow()

        Call Berechnung()

    End Sub
    Private Sub PictureBox_PFA_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox_PFA.Click

        If RadioButton_PFA.Checked = True Then
            RadioButton_PFB.Checked = True
        Else
            RadioButton_PFA.Checked = True
        End If

    End Sub
    Private Sub RadioButton_PFB1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_PFB1.CheckedChanged

        If iRB_PFDINBl = 1 Then Exit Sub
        iRB_PFDINBl = 1
        PictureBox_PFB1.Image = New System.Drawing.Bitmap(Application.StartupPath & "/gfx/pfb1.bmp")

        ' Refills the PFL combo for the new iRB_PFDINBl before Berechnung runs.
        Call Fill_ComboBox_Geo_PFL()

        Call Berechnung()

    End Sub
    Private Sub RadioButton_PFB2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_PFB2.CheckedChanged

        If iRB_PFDINBl = 2 Then Exit Sub
        iRB_PFDINBl = 2
        PictureBox_PFB1.Image = New System.Drawing.Bitmap(Application.StartupPath & "/gfx/pfb2.bmp")

        Call Fill_ComboBox_Geo_PFL()

        Call Berechnung()

    End Sub
    Private Sub RadioButton_PFB3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_PFB3.CheckedChanged

        If iRB_PFDINBl = 3 Then Exit Sub
        iRB_PFDINBl = 3
        PictureBox_PFB1.Image = New System.Drawing.Bitmap(Application.StartupPath & "/gfx/pfb3.bmp")

        Call Fill_ComboBox_Geo_PFL()

        Call Berechnung()

    End Sub
    ''' <summary>
    ''' Cycles through the three buttons: B1 to B2, B2 to B3, then B3 back to B1.
    ''' </summary>
    Private Sub PictureBox_PFB1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox_PFB1.Click

        If RadioButton_PFB1.Checked = True Then
            RadioButton_PFB2.Checked = True
        ElseIf RadioButton_PFB2.Checked = True Then
            RadioButton_PFB3.Checked = True
        Else
            RadioButton_PFB1.Checked = True
        End If

    End Sub
    Private Sub RadioButton_PFL_DIN_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_PFL_DIN.CheckedChanged

        If iRB_PFL = 1 Then Exit Sub
        iRB_PFL = 1
        PictureBox_PFL_DIN.Image = New System.Drawing.Bitmap(Application.StartupPath & "/gfx/pfl_din.bmp")
        ' The standard length shows the combo and its label and hides TextBox_Input4. The
        ' free-length handler does the opposite and puts focus in TextBox_Input4.
        ComboBox_Geo_PFL.Visible = True
        Label_Geo_PFL.Visible = True

        Call PF_GeoShow()

        TextBox_Input4.Visible = False

        Call Berechnung()

    End Sub
    Private Sub RadioButton_PFL_frei_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_PFL_frei.CheckedChanged

        If iRB_PFL = 2 Then Exit Sub
        iRB_PFL = 2
        PictureBox_PFL_DIN.Image = New System.Drawing.Bitmap(Application.StartupPath & "/gfx/pfl_x.bmp")

        ComboBox_Geo_PFL.Visible = False
        Label_Geo_PFL.Visible = False

        Call PF_GeoShow()

        TextBox_Input4.Visible = True
        TextBox_Input4.Focus()

        Call Berechnung()

    End Sub
    Private Sub PictureBox_PFL_DIN_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox_PFL_DIN.Click

        If RadioButton_PFL_DIN.Checked = True Then
            RadioButton_PFL_frei.Checked = True
        Else
            RadioButton_PFL_DIN.Checked = True
        End If

    End Sub
    ''' <summary>
    ''' The Select reads the old value of bSet_L2_Auto. If it was False, TextBox_Input5 is greyed
    ''' out and bSet_L2_Auto is set to True only while PF_GeoShow runs. The assignment from
    ''' CheckBox_L2_free.Checked below then overwrites it.
    ''' </summary>
    Private Sub CheckBox_L2_free_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_L2_free.CheckedChanged

        Select Case bSet_L2_Auto
            Case Is = False
                TextBox_Input5.Enabled = False
                ' Light grey (224, 224, 224) marks the disabled box, and WhiteSmoke marks it
                ' editable.
                TextBox_Input5.BackColor = Color.FromArgb(224, 224, 224)
                bSet_L2_Auto = True
                Call PF_GeoShow()
            Case Is = True
                TextBox_Input5.Enabled = True
                TextBox_Input5.BackColor = Color.WhiteSmoke

        End Select

        bSet_L2_Auto = CheckBox_L2_free.Checked
        If bSet_L2_Auto = True Then
            Label_Geo8.Text = sLX_GeoLabel(8)
        Else
            Label_Geo8.Text = sLX_GeoLabel(11)
        End If
        Call Berechnung()

    End Sub
#Region "Inputs"
    Private Sub TextBox_Input1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Input1.KeyPress

        Dim iKeyChar As Integer
        Dim sString As String

        With TextBox_Input1

            iKeyChar = Asc(e.KeyChar)
            ' Keys are filtered by character code. Any key not matched below is discarded, so
            ' letters and minus signs cannot be typed.
            Select Case iKeyChar

                Case 44, 46                      '. or ,
                    sString = .Text
                    ' A second separator is ignored, and a comma is always stored as ".".
                    ' AppendText adds at the end, so empty text becomes "0." and "12" becomes
                    ' "12.".
                    If sString.IndexOf(".") > -1 Then
                        e.Handled = True

                    ElseIf sString.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .AppendText(".")
                        e.Handled = True
                    End If

                Case 48

                    sString = .Text
                    ' Only a second zero after a lone "0" is blocked. "0" followed by 5 still
                    ' gives "05", which the Leave handler normalizes.
                    If sString.IndexOf("0") = 0 And sString.Length = 1 Then
                        e.Handled = True
                    End If


                Case 49 To 57             '1 - 9
                ' Code 8 is Backspace and is allowed through unchanged.
                Case 8
                Case Else
                    e.Handled = True

            End Select

        End With

    End Sub
    Private Sub TextBox_Input1_Leave(sender As System.Object, e As System.EventArgs) Handles TextBox_Input1.Leave

        Dim dStr As Decimal

        With TextBox_Input1

            ' Empty text or text Val reads as zero becomes "0". A leading "." gets a "0" in front,
            ' and a trailing "." is dropped. A lone "." already falls under the first case.
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            ' Val always treats "." as the decimal separator. After conversion through Decimal,
            ' commas that ToString adds under the current culture are turned back into dots, so
            ' ".5" ends as "0.5". Input_Check runs after this normalization.
            dStr = Val(Replace(.Text, ",", "."))
            .Text = Replace(dStr.ToString, ",", ".")

        End With

        Call Input_Check()

    End Sub

    Private Sub TextBox_Input2_Enter(sender As System.Object, e As System.EventArgs) Handles TextBox_Input2.Enter

        ' Sets bdW_EditMode on entering TextBox_Input2. Nothing in these handlers resets it.
        bdW_EditMode = True

    End Sub
#End Region
#End Region

End Class
