''' <summary>
''' Checks project files through the main window: a save-and-reopen round trip, refusal of a file
''' with another version tag, and the four-entry recent list. Shown joins the inputs, options,
''' chosen length and the first ten result rows into one string, so equal strings mean the window
''' looks the same. NewFile gives each test its own temporary .pkc path.
''' </summary>
Public Class FileTests

    Private Function NewFile(sName As String) As String
        ' The random part keeps runs from colliding. The name part appears in the window title and
        ' the recent list.
        Return IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & "-" & sName & ".pkc")
    End Function

    ' What the window shows: inputs, options and results.
    Private Function Shown(f As frm_pkc_main) As String
        Dim s = String.Join("|", f.TextBox_Input1.Text, f.TextBox_Input2.Text, f.TextBox_Input3.Text, f.TextBox_Input5.Text, f.TextBox_Input6.Text,
                            f.RadioButton_PF2x.Checked, f.RadioButton_PFB.Checked, f.RadioButton_PFB2.Checked, f.CheckBox_L2_free.Checked, f.Label_Geo_PFL.Text)
        For i = 0 To 9
            s &= "|" & String.Join("/", GridRow(i))
        Next
        Return s
    End Function

    <Fact>
    Public Sub SavedProjectOpensWithTheSameInputsResultsAndTwoLineRemark()
        Dim f = StartMain()
        Dim sFile = NewFile("gearbox")
        TypeIn(f.TextBox_Input1, "180")
        TypeIn(f.TextBox_Input2, "35")
        TypeIn(f.TextBox_Input6, "2")
        f.RadioButton_PF2x.Checked = True
        f.RadioButton_PFB.Checked = True
        f.RadioButton_PFB2.Checked = True
        f.ComboBox_Geo_PFL.SelectedItem = 80D
        f.CheckBox_L2_free.Checked = False
        TypeIn(f.TextBox_Input5, "70")
        sPDescr(0) = "Gearbox"
        sPDescr(5) = "Hub shrunk on" & vbNewLine & "keyway milled"
        ' Save from the menu with the file name already set.
        sPKC_FileNameFull = sFile
        ' With the file name already set, Save writes straight to it and opens no dialog.
        Assert.Empty(WithDialogs(Sub() f.ms_SaveFile.PerformClick()))
        Dim saved = Shown(f)
        f = StartMain()
        ' A fresh start must look different first; otherwise the equality after loading would
        ' prove nothing.
        Assert.NotEqual(saved, Shown(f))
        Assert.Empty(WithDialogs(Sub() f.PKC_Load(sFile)))
        Assert.Equal(saved, Shown(f))
        ' The line break inside the remark must survive saving and loading.
        Assert.Equal({"Gearbox", "Hub shrunk on" & vbNewLine & "keyway milled"}, {sPDescr(0), sPDescr(5)})
        Assert.EndsWith(IO.Path.GetFileName(sFile), f.Text)
    End Sub

    <Fact>
    Public Sub FileOtherThanV3IsRefusedAndChangesNothing()
        Dim f = StartMain()
        Dim sFile = NewFile("old")
        ' The file has the layout of a project file but the version tag V2. Loading it shows
        ' message 114 and leaves inputs, results and the recent list untouched.
        IO.File.WriteAllText(sFile, "PKC-Project File" & vbTab & "V2" & vbNewLine & "pkcinp_1:" & vbTab & "999" & vbNewLine)
        Dim before = Shown(f)
        Assert.Equal({sLX_MSG(114, 1)}, WithDialogs(Sub() f.PKC_Load(sFile)))
        Assert.Equal(before, Shown(f))
        Assert.Equal("", sRecent4(0))
        ' The program still calculates: twice the torque, twice the pressure.
        Dim p = dPKC_PvorhW
        TypeIn(f.TextBox_Input1, "500")
        Calc()
        Assert.Equal(Math.Round(2 * p, 2).ToString, GridRow(0)(0))
    End Sub

    <Fact>
    Public Sub RecentListPutsTheNewestFirstKeepsFourAndLoadsTheLastAtStart()
        Dim f = StartMain()
        Dim files = Enumerable.Range(1, 5).Select(Function(i) NewFile("p" & i)).ToArray()
        For i = 0 To 4
            TypeIn(f.TextBox_Input1, (100 + i).ToString)
            Calc()
            ' Each save puts its path at the front. After five saves the first file has dropped
            ' out, leaving indexes 0 to 3.
            f.PKC_Save(files(i))
        Next
        Assert.Equal({files(4), files(3), files(2), files(1)}, sRecent4)
        Assert.Equal("1: " & files(4), f.ms_Recent0.Text)
        ' Opening the third moves it to the front.
        Assert.Empty(WithDialogs(Sub() f.ms_Recent2.PerformClick()))
        Assert.Equal({files(2), files(4), files(3), files(1)}, sRecent4)
        Assert.Equal("102", f.TextBox_Input1.Text)
        ' With "load last project" the next start opens the newest entry.
        bLoadLast = True
        f = StartMain(True)
        Assert.Equal({files(2), files(4), files(3), files(1)}, sRecent4)
        Assert.Equal("102", f.TextBox_Input1.Text)
        Assert.EndsWith(IO.Path.GetFileName(files(2)), f.Text)
    End Sub

End Class
