' Project description, new project, activation, order form, info.
Public Class DialogTests

    <Fact>
    Public Sub ProjectDescriptionIsSavedWithTheProjectAndComesBack()
        Dim f = StartMain()
        WithDialogs(Sub() f.ms_ProjectDescription.PerformClick(),
                    Answer(Of frm_basic_projectdescription)(
                        Sub(d)
                            d.txt_PDescr0.Text = "Gear shaft"
                            d.txt_PDescr5.Text = "Order 4711"
                            ' Apply is clicked inside the answer so the text reaches sPDescr
                            ' before the dialog closes.
                            d.btn_Apply.PerformClick()
                        End Sub))
        Assert.Equal("Gear shaft", sPDescr(0))
        Dim sFile = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".pkc")
        ' Save, load a different project, then load back. Only this round trip shows the
        ' description is stored in the file and not just kept in memory.
        f.PKC_Save(sFile)
        f.PKC_Load(Application.StartupPath & "\data\default.pkc")
        Assert.Equal("Example project", sPDescr(0))
        f.PKC_Load(sFile)
        Assert.Equal("Gear shaft", sPDescr(0))
        Assert.Equal("Order 4711", sPDescr(5))
        Dim shown As String = Nothing
        ' The dialog is opened again to show it displays the reloaded values, not only that
        ' sPDescr holds them.
        WithDialogs(Sub() f.ms_ProjectDescription.PerformClick(),
                    Answer(Of frm_basic_projectdescription)(Sub(d) shown = d.txt_PDescr0.Text & "|" & d.txt_PDescr5.Text))
        Assert.Equal("Gear shaft|Order 4711", shown)
    End Sub

    <Fact>
    Public Sub NewProjectLoadsTheTemplateAndAsksForTheDescription()
        Dim f = StartMain()
        ' Old values are planted so the test shows New Project replaces them with the template's.
        sPDescr(0) = "Old"
        f.TextBox_Input1.Text = "999"
        Dim shown As String = Nothing
        WithDialogs(Sub() f.ms_NewProject.PerformClick(),
                    Answer(Of frm_basic_projectdescription)(
                        Sub(d)
                            shown = d.txt_PDescr0.Text
                            d.txt_PDescr0.Text = "typed, then cancelled"
                            ' Cancelling the description dialog keeps the template text; the typed
                            ' text never reaches sPDescr.
                            d.btn_Exit.PerformClick()
                        End Sub))
        Assert.Equal("Example project", shown)
        Assert.Equal("Example project", sPDescr(0))
        Assert.Equal("250", f.TextBox_Input1.Text)
        ' A new project starts with no file name.
        Assert.Equal("", sPKC_FileNameFull)
    End Sub

    ' Fills the activation dialog and clicks Activate; the answer's captions go to seen (a
    ' window opened inside a handler needs its own WithDialogs).
    Public Shared Function Register(sName As String, sNr As String, sKey As String, seen As List(Of String)) As Action(Of Form)
        Return Answer(Of frm_pkc_register)(
            Sub(r)
                r.txt_Name.Text = sName
                r.txt_CustomerNr.Text = sNr
                r.txt_LicenseKey.Text = sKey
                ' seen collects the captions of the message that Activate raises, so callers can
                ' check for the refusal title of message 116.
                seen.AddRange(WithDialogs(Sub() r.btn_Activate.PerformClick()))
            End Sub)
    End Function

    <Fact>
    Public Sub MadeUpKeysAreRefusedAndTheTrialStays()
        Dim f = StartMain()
        Dim seen As New List(Of String)
        ' This key is 15 characters, long enough to reach the stored check, where it is refused.
        ' The next case uses a 5-character key, which makes SW_Register throw; the form catches
        ' that and still decides by Check_Version.
        WithDialogs(Sub() f.ms_Help_Activate.PerformClick(), Register("Test User", "12345", "ABCDEFGHIJKLMNO", seen))
        Assert.Contains(sLX_MSG(116, 1), seen)
        Assert.False(bRegSuccess)
        Assert.True(bShareware)
        seen.Clear()
        ' The toolbar entry opens the same activation form as the Help menu.
        WithDialogs(Sub() f.ts_Activate.PerformClick(), Register("Test User", "12345", "SHORT", seen))
        Assert.Contains(sLX_MSG(116, 1), seen)
        Assert.False(bRegSuccess)
        ' Cancel leaves bRegSuccess False, so every trial-only menu and toolbar item must stay
        ' available.
        WithDialogs(Sub() f.ts_Activate.PerformClick(), Answer(Of frm_pkc_register)(Sub(r) r.btn_Exit.PerformClick()))
        Assert.False(bRegSuccess)
        Assert.True(bShareware)
        Assert.True(f.ts_Activate.Available AndAlso f.ts_OrderForm.Available AndAlso f.ts_SharewareLabel.Available AndAlso f.ms_Help_Activate.Available)
    End Sub

    <Fact>
    Public Sub OrderDataIsKeptInOrderIniAndShownAgainAlsoAfterARefusedActivation()
        Dim f = StartMain()
        WithDialogs(Sub() f.ts_OrderForm.PerformClick(),
                    Answer(Of frm_pkc_orderform)(
                        Sub(o)
                            o.txt_Company.Text = "Acme Gears"
                            o.txt_Name.Text = "Doe"
                            o.txt_Email.Text = "doe@acme.example"
                            o.btn_OK.PerformClick()
                        End Sub))
        ' order.ini sits in the shared settings folder as tab-separated key rows, which IniValue
        ' reads.
        Dim sIni = sAppDataFolder & "\order.ini"
        Assert.Equal("Acme Gears", IniValue(sIni, "company:"))
        Assert.Equal("doe@acme.example", IniValue(sIni, "email:"))
        ' After a restart, which begins with no order data loaded, a refused activation adds its
        ' name and number to the order data and keeps the rest.
        f = StartMain(True)
        ' Clearing the shared values proves that activation reloads them through Order_Load before
        ' SW_Register writes the order data. Without that reload, the stored company would be
        ' lost.
        sOA_Company = Nothing : sOA_Name = Nothing : sOA_Email = Nothing
        Dim seen As New List(Of String)
        ' This 16-character key does not throw but is still refused.
        WithDialogs(Sub() f.ms_Help_Activate.PerformClick(), Register("Test User", "12345", "ABCDEFGHIJKLMNOP", seen))
        Assert.Contains(sLX_MSG(116, 1), seen)
        Assert.Equal("Acme Gears", IniValue(sIni, "company:"))
        Assert.Equal("12345", IniValue(sIni, "c-no:"))
        Dim shown As String = Nothing
        WithDialogs(Sub() f.ms_Help_OrderForm.PerformClick(),
                    Answer(Of frm_pkc_orderform)(
                        Sub(o)
                            ' The boxes and price labels are captured before cancelling so they
                            ' can be compared with the shared values afterwards.
                            shown = String.Join("|", o.txt_Company.Text, o.txt_Name.Text, o.txt_Email.Text, o.txt_Register.Text, o.lbl_Price.Text, o.lbl_UPrice.Text, o.lbl_NN.Text, o.lbl_Post.Text)
                            o.txt_Company.Text = "Cancelled Ltd"
                            ' Cancel must not write anything, so the ini still holds the earlier
                            ' company afterwards.
                            o.btn_Exit.PerformClick()
                        End Sub))
        ' The register box shows the name typed during activation, so that name became part of the
        ' order data.
        Assert.Equal(String.Join("|", "Acme Gears", "Doe", "doe@acme.example", "Test User", sVC_Price, sVC_UPrice, sVC_NN, sVC_Post), shown)
        Assert.Equal("49.00", sVC_Price)
        Assert.Equal("Acme Gears", IniValue(sIni, "company:"))
    End Sub

    <Fact>
    Public Sub InfoShowsTheTrialAndTheVersion()
        Dim f = StartMain()
        Dim shown As String = Nothing
        WithDialogs(Sub() f.ms_Help_Info.PerformClick(),
                    Answer(Of frm_pkc_info)(
                        Sub(i)
                            shown = i.lbl_RegState.Text & "|" & i.lbl_Version.Text
                            i.btn_OK.PerformClick()
                        End Sub))
        ' The info window shows the trial caption from the toolbar texts, and the version with
        ' general text 2 in front of it.
        Assert.Equal(sLX_Main_ToolBar(3) & "|" & sLX_General(2) & sVC_Version, shown)
    End Sub

End Class
