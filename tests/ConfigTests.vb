''' <summary>
''' Checks that changes made on the ultraconfig form are written straight into lines of
''' cfg\config.ini and, where tested, are shown again after Restart. Each test starts from a fresh
''' copy of the shipped cfg files and opens the form with StartForm. It then drives controls by
''' setting their properties or through UserClick, and reads config.ini back by 1-based line number.
''' The tests share one cfg folder on disk, which is why the assembly turns off test
''' parallelization.
''' </summary>
Public Class ConfigTests
    Public Sub New()
        ' xUnit builds a new instance for each test, so this resets the cfg folder before every
        ' test; without it one test's writes would be seen by the next.
        ResetCfg()
    End Sub

    Shared Function ConfigLines(ByVal first As Integer, ByVal last As Integer) As String()
        ' Lines first to last inclusive, 1-based: ConfigLines(30, 42) skips 29 lines and takes 13.
        Return File.ReadAllLines(Cfg("config.ini")).Skip(first - 1).Take(last - first + 1).ToArray()
    End Function

    <Fact>
    Public Sub ControllerPresetSetsAndLocksTheKeys()
        Dim f As ultraconfig = StartForm()
        f.ComboBox22.SelectedItem = "X-Arcade"
        Assert.Equal("NumPad 8", f.ComboBox2.Text)
        Assert.False(f.ComboBox2.Enabled)
        Assert.Equal({"72", "80", "77", "75", "29", "56", "57", "3", "2", "6", "4", "44", "46"}, ConfigLines(30, 42))
        Assert.Equal("X-Arcade", ConfigLine(70))
        ' Going back to Custom enables the key combos again but keeps the preset's keys rather
        ' than clearing them.
        f.ComboBox22.SelectedItem = "Custom"
        Assert.True(f.ComboBox2.Enabled)
        Assert.Equal("NumPad 8", f.ComboBox2.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ResolutionPresetsAndCustomSizeAreWritten()
        Dim f As ultraconfig = StartForm()
        f.TabControl1.SelectedTab = f.TabPage1
        UserClick(f.RB3)
        Assert.Equal({"1024", "768"}, ConfigLines(1, 2))
        Assert.False(f.Wbox.Enabled)
        ' RB4 opens a window that ClosingDialogs shuts; after that, each typed size is written as
        ' soon as the text changes.
        ClosingDialogs(Sub() UserClick(f.RB4))
        Assert.True(f.Wbox.Enabled)
        f.Wbox.Text = "1280"
        f.Hbox.Text = "720"
        Assert.Equal({"1280", "720"}, ConfigLines(1, 2))
        f.Close()
    End Sub

    <Fact>
    Public Sub PresetResolutionSurvivesOtherSaves()
        Dim f As ultraconfig = StartForm()
        Assert.False(f.Wbox.Enabled)
        f.ComboBox22.SelectedItem = "X-Arcade"
        Assert.Equal({"800", "600"}, ConfigLines(1, 2))
        f = Restart(f)
        Assert.True(f.RB2.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub CustomKeyIsWrittenAsItsKeyCode()
        Dim f As ultraconfig = StartForm()
        f.ComboBox22.SelectedItem = "Custom"
        f.ComboBox12.SelectedItem = "4"
        Assert.Equal("5", ConfigLine(40))
        f.Close()
    End Sub

    <Fact>
    Public Sub TypedMamePathIsWrittenAndComesBack()
        Dim f As ultraconfig = StartForm()
        f.TextBox1.Text = "D:\emu\mame\"
        Assert.Equal("D:\emu\mame\", ConfigLine(3))
        f = Restart(f)
        Assert.Equal("D:\emu\mame\", f.TextBox1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub OptionCheckBoxAndComboAreWritten()
        Dim f As ultraconfig = StartForm()
        UserClick(f.CheckBox1)
        Assert.Equal("0", ConfigLine(46))
        f.ComboBox13.SelectedItem = "Phantom Zone"
        Assert.Equal("4", ConfigLine(48))
        f.Close()
    End Sub

    <Fact>
    Public Sub SubCategoryIsWrittenAsTheStartView()
        ' category.txt holds three lines per category; ComboBox16 only becomes usable once
        ' RadioButton4 is clicked.
        WriteCfg("category.txt", "Maze", "2", "1", "Sports", "1", "1")
        Dim f As ultraconfig = StartForm()
        UserClick(f.RadioButton4)
        Assert.True(f.ComboBox16.Enabled)
        f.ComboBox16.SelectedItem = "Sports"
        Assert.Equal("Sports", ConfigLine(24))
        f = Restart(f)
        Assert.True(f.RadioButton4.Checked)
        Assert.Equal("Sports", f.ComboBox16.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ListEntryShowsItsGroupBoxes()
        Dim f As ultraconfig = StartForm()
        ' The tab must be selected first, because Visible reads False for any control whose parent
        ' is not shown.
        f.TabControl1.SelectedTab = f.TabPage1
        Assert.True(f.GroupBox2.Visible)
        f.ListBox1.SelectedIndex = 2
        Assert.True(f.GroupBox1.Visible)
        Assert.True(f.GroupBox37.Visible)
        Assert.False(f.GroupBox2.Visible)
        Assert.False(f.GroupBox28.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub HelpAndAboutShowTheirFiles()
        Dim f As ultraconfig = StartForm()
        ' Both texts come from the program folder, not from cfg, and must match the files exactly.
        Assert.Equal(File.ReadAllText(Path.Combine(Application.StartupPath, "readme1st.txt")), f.TextBox24.Text)
        Assert.Equal(File.ReadAllText(Path.Combine(Application.StartupPath, "release.txt")), f.TextBox27.Text)
        f.Close()
    End Sub
End Class
