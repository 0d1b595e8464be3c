Imports Microsoft.Win32

Public Class WizardTests
    Public Sub New()
        ResetCfg()
    End Sub

    <Fact>
    Public Sub Step1CreatesLiAndSetsTxtWithMame()
        Dim f As ultraconfig = StartForm()
        f.Button35.PerformClick()
        f.TextBox1.Text = Path.Combine(Stubs(), "mame")
        ClosingDialogs(Sub() f.Button36.PerformClick())
        Assert.Contains("<game name=""starblastj"" cloneof=""starblast"" romof=""starblast"">", File.ReadAllText(Cfg("li.txt")))
        Assert.Equal(25, f.ProgressBar1.Value)
        ClosingDialogs(Sub() f.Button37.PerformClick())
        Assert.Equal({"romset starblast is good", "romset starblastj [starblast] is good", "romset rollball is good",
                      "3 romsets found, 3 were OK."}, File.ReadAllLines(Cfg("sets.txt")))
        Assert.Equal("50%", f.Label13.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Step3RunsCatConfigAndFillsCategories()
        WriteGames()
        WriteCfg("catver.ini", "[Category]", "puckman=Maze", "pacman=Maze", "galaga=Shooter / Flying", "centiped=Shooter / Walking",
                 "digdug=Maze", "", "[VerAdded]", "puckman=.30")
        WriteCfg("catpath.ini", Cfg("catver.ini"))
        Dim f As ultraconfig = StartForm()
        For i As Integer = 1 To 3
            f.Button35.PerformClick()
        Next
        ClosingDialogs(Sub() f.Button39.PerformClick())
        Assert.Equal({"Maze", "2", "1", "Shooter / Flying", "1", "1", "Shooter / Walking", "1", "1"},
                     f.TreeView2.Nodes.Cast(Of TreeNode).SelectMany(Function(n) {n.Text, n.Nodes(0).Text, n.Nodes(1).Text}))
        Assert.Equal("3 categories available in ultrastyle", f.Label41.Text)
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
        Assert.Null(Registry.LocalMachine.OpenSubKey(run).GetValue("ultrastyle"))
        Assert.Equal("0", ConfigLine(69))
        f.Close()
    End Sub
End Class
