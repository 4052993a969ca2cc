<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_pkc_settings
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_pkc_settings))
        Me.ComboBox_Language = New System.Windows.Forms.ComboBox()
        Me.Panel_Input1 = New System.Windows.Forms.Panel()
        Me.CheckBox_VCheck = New System.Windows.Forms.CheckBox()
        Me.Label_Input1 = New System.Windows.Forms.Label()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_Apply = New System.Windows.Forms.Button()
        Me.btn_Exit = New System.Windows.Forms.Button()
        Me.Panel_ButtonbarTopbar = New System.Windows.Forms.Panel()
        Me.lbl_General = New System.Windows.Forms.Label()
        Me.Label_Input2 = New System.Windows.Forms.Label()
        Me.Panel_General = New System.Windows.Forms.Panel()
        Me.PanelInput3 = New System.Windows.Forms.Panel()
        Me.CheckBox_LoadLast = New System.Windows.Forms.CheckBox()
        Me.Label_Input3 = New System.Windows.Forms.Label()
        Me.PanelInput2 = New System.Windows.Forms.Panel()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Panel_Input1.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_General.SuspendLayout()
        Me.PanelInput3.SuspendLayout()
        Me.PanelInput2.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBox_Language
        '
        Me.ComboBox_Language.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox_Language.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Language.FormattingEnabled = True
        Me.ComboBox_Language.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox_Language.Location = New System.Drawing.Point(171, 1)
        Me.ComboBox_Language.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ComboBox_Language.Name = "ComboBox_Language"
        Me.ComboBox_Language.Size = New System.Drawing.Size(195, 21)
        Me.ComboBox_Language.TabIndex = 1
        '
        'Panel_Input1
        '
        Me.Panel_Input1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Input1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Input1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Input1.Controls.Add(Me.CheckBox_VCheck)
        Me.Panel_Input1.Controls.Add(Me.Label_Input1)
        Me.Panel_Input1.Location = New System.Drawing.Point(15, 65)
        Me.Panel_Input1.Name = "Panel_Input1"
        Me.Panel_Input1.Size = New System.Drawing.Size(497, 25)
        Me.Panel_Input1.TabIndex = 2
        '
        'CheckBox_VCheck
        '
        Me.CheckBox_VCheck.AutoSize = True
        Me.CheckBox_VCheck.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_VCheck.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_VCheck.Name = "CheckBox_VCheck"
        Me.CheckBox_VCheck.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_VCheck.TabIndex = 1
        Me.CheckBox_VCheck.UseVisualStyleBackColor = False
        '
        'Label_Input1
        '
        Me.Label_Input1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Input1.ForeColor = System.Drawing.Color.Black
        Me.Label_Input1.Location = New System.Drawing.Point(25, 3)
        Me.Label_Input1.Name = "Label_Input1"
        Me.Label_Input1.Size = New System.Drawing.Size(457, 18)
        Me.Label_Input1.TabIndex = 0
        Me.Label_Input1.Text = "_bei Programmstart automatisch Version auf Aktualität prüfen (Internet-Verbindung " &
    "erforderlich) "
        Me.Label_Input1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackColor = System.Drawing.Color.Black
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Apply)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Exit)
        Me.Panel_Buttonbar.Controls.Add(Me.Panel_ButtonbarTopbar)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 189)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(525, 50)
        Me.Panel_Buttonbar.TabIndex = 9
        '
        'btn_Apply
        '
        Me.btn_Apply.Image = My.Resources.Resources.accept_16
        Me.btn_Apply.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Apply.Location = New System.Drawing.Point(399, 10)
        Me.btn_Apply.Name = "btn_Apply"
        Me.btn_Apply.Size = New System.Drawing.Size(116, 26)
        Me.btn_Apply.TabIndex = 7
        Me.btn_Apply.Text = "_Übernehmen"
        Me.btn_Apply.UseVisualStyleBackColor = True
        '
        'btn_Exit
        '
        Me.btn_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Exit.Image = My.Resources.Resources.cancel_16
        Me.btn_Exit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Exit.Location = New System.Drawing.Point(279, 10)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(116, 26)
        Me.btn_Exit.TabIndex = 6
        Me.btn_Exit.Text = "_Abbrechen"
        Me.btn_Exit.UseVisualStyleBackColor = True
        '
        'Panel_ButtonbarTopbar
        '
        Me.Panel_ButtonbarTopbar.BackgroundImage = My.Resources.Resources.buttonbar_topbar_8
        Me.Panel_ButtonbarTopbar.Location = New System.Drawing.Point(0, 0)
        Me.Panel_ButtonbarTopbar.Name = "Panel_ButtonbarTopbar"
        Me.Panel_ButtonbarTopbar.Size = New System.Drawing.Size(525, 8)
        Me.Panel_ButtonbarTopbar.TabIndex = 5
        '
        'lbl_General
        '
        Me.lbl_General.AutoSize = True
        Me.lbl_General.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_General.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.lbl_General.Location = New System.Drawing.Point(12, 12)
        Me.lbl_General.Name = "lbl_General"
        Me.lbl_General.Size = New System.Drawing.Size(169, 16)
        Me.lbl_General.TabIndex = 0
        Me.lbl_General.Text = "_Allgemeine Einstellungen:"
        '
        'Label_Input2
        '
        Me.Label_Input2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Input2.ForeColor = System.Drawing.Color.Black
        Me.Label_Input2.Location = New System.Drawing.Point(5, 3)
        Me.Label_Input2.Name = "Label_Input2"
        Me.Label_Input2.Size = New System.Drawing.Size(160, 18)
        Me.Label_Input2.TabIndex = 0
        Me.Label_Input2.Text = "_Sprache / Language:"
        Me.Label_Input2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General
        '
        Me.Panel_General.BackColor = System.Drawing.Color.Black
        Me.Panel_General.Controls.Add(Me.PanelInput3)
        Me.Panel_General.Controls.Add(Me.PanelInput2)
        Me.Panel_General.Controls.Add(Me.Panel_Input1)
        Me.Panel_General.Controls.Add(Me.lbl_General)
        Me.Panel_General.Location = New System.Drawing.Point(0, 35)
        Me.Panel_General.Name = "Panel_General"
        Me.Panel_General.Size = New System.Drawing.Size(525, 162)
        Me.Panel_General.TabIndex = 10
        '
        'PanelInput3
        '
        Me.PanelInput3.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.PanelInput3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelInput3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelInput3.Controls.Add(Me.CheckBox_LoadLast)
        Me.PanelInput3.Controls.Add(Me.Label_Input3)
        Me.PanelInput3.Location = New System.Drawing.Point(15, 34)
        Me.PanelInput3.Name = "PanelInput3"
        Me.PanelInput3.Size = New System.Drawing.Size(497, 25)
        Me.PanelInput3.TabIndex = 4
        '
        'CheckBox_LoadLast
        '
        Me.CheckBox_LoadLast.AutoSize = True
        Me.CheckBox_LoadLast.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_LoadLast.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_LoadLast.Name = "CheckBox_LoadLast"
        Me.CheckBox_LoadLast.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_LoadLast.TabIndex = 1
        Me.CheckBox_LoadLast.UseVisualStyleBackColor = False
        '
        'Label_Input3
        '
        Me.Label_Input3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Input3.ForeColor = System.Drawing.Color.Black
        Me.Label_Input3.Location = New System.Drawing.Point(25, 3)
        Me.Label_Input3.Name = "Label_Input3"
        Me.Label_Input3.Size = New System.Drawing.Size(457, 18)
        Me.Label_Input3.TabIndex = 0
        Me.Label_Input3.Text = "_zuletzt geöffnetes Projekt bei Programmstart automatisch laden"
        Me.Label_Input3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelInput2
        '
        Me.PanelInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.PanelInput2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanelInput2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelInput2.Controls.Add(Me.ComboBox_Language)
        Me.PanelInput2.Controls.Add(Me.Label_Input2)
        Me.PanelInput2.Location = New System.Drawing.Point(15, 96)
        Me.PanelInput2.Name = "PanelInput2"
        Me.PanelInput2.Size = New System.Drawing.Size(497, 25)
        Me.PanelInput2.TabIndex = 3
        '
        'Panel_Head
        '
        Me.Panel_Head.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, -1)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(525, 37)
        Me.Panel_Head.TabIndex = 8
        '
        'lbl_Head
        '
        Me.lbl_Head.AutoSize = True
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.White
        Me.lbl_Head.Location = New System.Drawing.Point(48, 8)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(258, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_Parallel Key Calc - Einstellungen"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.settings_24
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(12, 6)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(24, 24)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'frm_pkc_settings
        '
        Me.AcceptButton = Me.btn_Apply
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_Exit
        Me.ClientSize = New System.Drawing.Size(524, 232)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_Head)
        Me.Controls.Add(Me.Panel_General)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_pkc_settings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_pkc_settings"
        Me.Panel_Input1.ResumeLayout(False)
        Me.Panel_Input1.PerformLayout()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_General.ResumeLayout(False)
        Me.Panel_General.PerformLayout()
        Me.PanelInput3.ResumeLayout(False)
        Me.PanelInput3.PerformLayout()
        Me.PanelInput2.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Head.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComboBox_Language As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_Input1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_VCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Input1 As System.Windows.Forms.Label
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Apply As System.Windows.Forms.Button
    Friend WithEvents btn_Exit As System.Windows.Forms.Button
    Friend WithEvents Panel_ButtonbarTopbar As System.Windows.Forms.Panel
    Friend WithEvents lbl_General As System.Windows.Forms.Label
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Label_Input2 As System.Windows.Forms.Label
    Friend WithEvents Panel_General As System.Windows.Forms.Panel
    Friend WithEvents PanelInput2 As System.Windows.Forms.Panel
    Friend WithEvents PanelInput3 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_LoadLast As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Input3 As System.Windows.Forms.Label
End Class
