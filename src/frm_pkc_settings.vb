''' <summary>
''' Settings dialog that edits the update-check flag, the load-last-project flag and the interface
''' language, all held in shared variables, and writes them to pkc.ini. On load it copies the shared
''' values into the controls, remembers the current language in sLangOld and selects the matching
''' combo entry. Picking another entry switches sLanguage at once, reloads the language file and
''' relabels the form as a live preview. Cancel restores sLangOld and reloads its file; Apply keeps
''' the choice and saves.
''' </summary>
Public Class frm_pkc_settings

#Region " PKC Einstellungen "

    Private Sub frm_pkc_settings_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'CheckBox: Bei Anwendungsstart Online nach Updates prüfen:
        Me.CheckBox_VCheck.Checked = bSetAutoUpdateCheck
        Me.CheckBox_LoadLast.Checked = bLoadLast

        'Combo Sprach Auswahl:
        Call Fill_ComboLanguage()

        ' Die zuletzt gesetzte Sprache übernehmen und dann Einstellungen aus PKC-Datei übernehmen:
        ' =============================================================================================
        sLangOld = sLanguage

        With Me.ComboBox_Language
            ' Any code other than "eng", e.g. "ger" or an empty value, selects "deutsch".
            Select Case sLanguage
                Case "eng" : .SelectedItem = "english"
                Case Else : .SelectedItem = "deutsch"
            End Select
        End With
        Call Language_Set()

    End Sub

#End Region

#Region " Button Abbrechen "
    Private Sub btn_Exit_Click(sender As System.Object, e As System.EventArgs) Handles btn_Exit.Click
        ' Reloading only when the preview changed the language keeps the rest of the program from
        ' showing the previewed texts.
        If sLangOld <> sLanguage Then
            sLanguage = sLangOld
            Call LanguageFile_Load()
        End If
        Close()

    End Sub
#End Region

#Region " Button Übernehmen "
    Private Sub btn_Apply_Click(sender As System.Object, e As System.EventArgs) Handles btn_Apply.Click

        '1. Bei Anwendungsstart Online nach Updates prüfen
        bSetAutoUpdateCheck = Me.CheckBox_VCheck.Checked

        '2. Letztes geöffnetes Projekt bei Start automatisch laden
        bLoadLast = Me.CheckBox_LoadLast.Checked

        '3. Sprache:
        Select Case Me.ComboBox_Language.SelectedItem
            ' An unmatched item leaves sLanguage as the preview handler already set it.
            Case "deutsch" : sLanguage = "ger"
            Case "english" : sLanguage = "eng"
        End Select

        ' Save PKC::
        sFName = sAppDataFolder & "\PKCalc\pkc.ini"
        Call Ini_Save(sFName)

        Me.Close()


    End Sub
#End Region

    Private Sub Fill_ComboLanguage()
        With Me.ComboBox_Language
            .Items.Clear()
            .Items.Add("deutsch")
            .Items.Add("english")
            ' Entries are selected by text elsewhere, so the sorted order does not matter.
            .Sorted = True
        End With
    End Sub

    'Blockieren des Tastendrucks in der Combobox Sprache:
    Private Sub ComboBox_Language_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_Language.KeyPress
        ' Swallowing every key stops typed text, so only the two listed items reach the Select
        ' Case blocks.
        e.Handled = True
    End Sub

#Region "/ Sprachenspezifische Oberfläche /"

    Private Sub Language_Set()

        ' Reads the arrays filled by LanguageFile_Load, so it must run after that call.
        Me.Text = sLX_General(1)
        Me.lbl_Head.Text = sLX_Settings_Header_Label_Buttons(1)
        Me.lbl_General.Text = sLX_Settings_Header_Label_Buttons(2)
        Me.Label_Input1.Text = sLX_Settings_Header_Label_Buttons(3)
        Me.Label_Input2.Text = sLX_Settings_Header_Label_Buttons(4)
        Me.Label_Input3.Text = sLX_Settings_Header_Label_Buttons(5)

        Me.btn_Exit.Text = sLX_General(11)
        Me.btn_Apply.Text = sLX_General(12)

    End Sub

    Private Sub ComboBox_Language_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
        Handles ComboBox_Language.SelectedIndexChanged

        ' Spracheinstellung auf Benutzeranforderung anpassen:
        ' ===================================================
        Select Case Me.ComboBox_Language.SelectedItem
            Case "deutsch" : sLanguage = "ger"
            Case "english" : sLanguage = "eng"
        End Select
        ' Sprachdatei laden:
        Call LanguageFile_Load()

        ' Sprachenspezifisches Datenmaterial laden:
        Call Language_Set()

    End Sub

#End Region

  
End Class
