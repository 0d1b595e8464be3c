Imports Microsoft.Win32

''' <summary>
''' Covers the wizard's work steps, which build the lists, fill the categories and set the
''' start-at-boot option.
''' </summary>
Public Class WizardTests
    ''' <summary>
    ''' xUnit builds a new instance for every test method, so ResetCfg runs before each test.
    ''' </summary>
    Public Sub New()
        ResetCfg()
    End Sub

    <Fact>
    Public Sub Step1CreatesLiAndSetsTxtWithMame()
        Dim f As ultraconfig = StartForm()
        ' One Button35 click moves from the welcome page to step 1, as NextAndBackWalkTheSteps
        ' shows.
        f.Button35.PerformClick()
        f.TextBox1.Text = Path.Combine(Stubs(), "mame")
        ' A wrong exe name leaves the lists empty, and neither step counts as done; nor with a
        ' folder that is not there.
        f.TextBox4.Text = "nomame.exe"
        ClosingDialogs(Sub() f.Button36.PerformClick())
        ClosingDialogs(Sub() f.Button37.PerformClick())
        ' ProgressBar1 is expected to stay at 0 while no list was built.
        Assert.Equal(0, f.ProgressBar1.Value)
        f.TextBox1.Text = Path.Combine(Stubs(), "nomame")
        ClosingDialogs(Sub() f.Button36.PerformClick())
        ClosingDialogs(Sub() f.Button37.PerformClick())
        Assert.Equal(0, f.ProgressBar1.Value)
        f.TextBox1.Text = Path.Combine(Stubs(), "mame")
        f.TextBox4.Text = "mame.exe"
        ClosingDialogs(Sub() f.Button36.PerformClick())
        Assert.Contains("<game name=""starblastj"" cloneof=""starblast"" romof=""starblast"">", File.ReadAllText(Cfg("li.txt")))
        ' The test expects 25 on the bar after step 1 and 50% on Label13 after step 2.
        Assert.Equal(25, f.ProgressBar1.Value)
        ClosingDialogs(Sub() f.Button37.PerformClick())
        ' The expected sets.txt has one line per stub set, with the clone's parent in brackets,
        ' and ends with a count line.
        Assert.Equal({"romset starblast is good", "romset starblastj [starblast] is good", "romset rollball is good",
                      "3 romsets found, 3 were OK."}, File.ReadAllLines(Cfg("sets.txt")))
        Assert.Equal("50%", f.Label13.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Step3RunsCatConfigAndFillsCategories()
        WriteGames()
        ' The [VerAdded] section must not add categories, since only three nodes are expected.
        WriteCfg("catver.ini", "[Category]", "puckman=Maze", "pacman=Maze", "galaga=Shooter / Flying", "centiped=Shooter / Walking",
                 "digdug=Maze", "", "[VerAdded]", "puckman=.30")
        ' catpath.ini holds only the full path of catver.ini.
        WriteCfg("catpath.ini", Cfg("catver.ini"))
        Dim f As ultraconfig = StartForm()
        For i As Integer = 1 To 3
            f.Button35.PerformClick()
        Next
        ClosingDialogs(Sub() f.Button39.PerformClick())
        ' Each category node is flattened to its own text and the texts of its first two child
        ' nodes.
        Assert.Equal({"Maze", "2", "1", "Shooter / Flying", "1", "1", "Shooter / Walking", "1", "1"},
                     f.TreeView2.Nodes.Cast(Of TreeNode).SelectMany(Function(n) {n.Text, n.Nodes(0).Text, n.Nodes(1).Text}))
        Assert.Equal("3 categories available in ultrastyle", f.Label41.Text)
        ' Unchecking a node is expected to rewrite category.txt at once, with a leading asterisk
        ' on that category's line.
        f.TreeView2.Nodes(1).Checked = False
        Assert.Equal("*Shooter / Flying", File.ReadAllLines(Cfg("category.txt"))(3))
        f.Close()
    End Sub

    <Fact>
    Public Sub BootOptionAddsAndRemovesTheRunKeyValue()
        Dim f As ultraconfig = StartForm()
        Dim run As String = "Software\microsoft\windows\currentversion\run"
        UserClick(f.CheckBox15)
        Assert.Equal(Application.StartupPath & "\ultrastyle.exe", Registry.LocalMachine.OpenSubKey(run).GetValue("ultrastyle"))
        Assert.Equal("1", ConfigLine(69))
        UserClick(f.CheckBox15)
        ' The second click must delete the value, not blank it, so GetValue returns Nothing.
        Assert.Null(Registry.LocalMachine.OpenSubKey(run).GetValue("ultrastyle"))
        Assert.Equal("0", ConfigLine(69))
        f.Close()
    End Sub
End Class

Public Class WizardPageTests
    Public Sub New()
        ResetCfg()
    End Sub

    <Fact>
    Public Sub NextAndBackWalkTheSteps()
        Dim f As ultraconfig = StartForm()
        Dim shown As New List(Of String)
        ' Four Next clicks reach step 4, where Button35 reads Finish and CheckBox20 appears.
        For i As Integer = 1 To 4
            f.Button35.PerformClick()
            shown.Add(f.Label8.Text)
        Next
        Assert.Equal({"Step 1.   MAME/M³² generated files", "Step 2.   MyRomInfo", "Step 3.   CatConfig", "Step 4.   Set your Preferences"}, shown)
        Assert.Equal("Finish", f.Button35.Text)
        Assert.True(f.CheckBox20.Visible)
        ' Button2 goes back one step per click, hiding the current group box and showing the
        ' previous one, and it is hidden on the welcome page.
        f.Button2.PerformClick()
        Assert.Equal("Step 3.   CatConfig", f.Label8.Text)
        Assert.True(f.GroupBox33.Visible)
        Assert.Equal("Next  >", f.Button35.Text)
        f.Button2.PerformClick()
        Assert.True(f.GroupBox32.Visible)
        Assert.False(f.GroupBox33.Visible)
        f.Button2.PerformClick()
        Assert.True(f.GroupBox30.Visible)
        Assert.False(f.GroupBox32.Visible)
        f.Button2.PerformClick()
        Assert.Equal("Welcome to the Setup Wizard", f.Label8.Text)
        Assert.True(f.GroupBox23.Visible)
        Assert.False(f.Button2.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub AddedRomsAndNewMameDeleteTheListsToRebuild()
        ' Each list file gets placeholder content so the test can see which ones the chosen option
        ' deletes.
        For Each name As String In {"li.txt", "sets.txt", "myrominfo.txt", "catlist.txt", "category.txt"}
            WriteCfg(name, "x")
        Next
        Dim f As ultraconfig = StartForm()
        f.RadioButton7.Checked = True
        f.Button35.PerformClick()
        ' With RadioButton7, li.txt is the only list file expected to remain, and the ordinal sort
        ' keeps the compared order independent of culture.
        Assert.Equal({"AutoPlay.txt", "config.ini", "li.txt", "other.txt"},
                     Directory.GetFiles(Cfg("")).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n, StringComparer.Ordinal))
        f.Button2.PerformClick()
        ' With RadioButton8, li.txt is expected to be deleted as well.
        f.RadioButton8.Checked = True
        f.Button35.PerformClick()
        Assert.False(File.Exists(Cfg("li.txt")))
        f.Close()
    End Sub

    <Fact>
    Public Sub HiddenWizardStaysHiddenUntilShownAgain()
        Dim f As ultraconfig = StartForm()
        For i As Integer = 1 To 4
            f.Button35.PerformClick()
        Next
        ' Checking CheckBox20 before Finish is expected to drop TabPage0 and create the file sw in
        ' the config folder.
        f.CheckBox20.Checked = True
        ClosingDialogs(Sub() f.Button35.PerformClick())
        Assert.False(f.TabControl1.TabPages.Contains(f.TabPage0))
        Assert.True(File.Exists(Cfg("sw")))
        ' After Restart the first tab is expected to be Config, so sw keeps the wizard hidden
        ' across starts.
        f = Restart(f)
        Assert.Equal("Config", f.TabControl1.TabPages(0).Text)
        Assert.False(f.CheckBox21.Checked)
        ' Clicking CheckBox21 is expected to delete sw.
        ClosingDialogs(Sub() UserClick(f.CheckBox21))
        Assert.False(File.Exists(Cfg("sw")))
        f.Close()
    End Sub
End Class
