''' <summary>
''' Checks MyRomInfo.load and the Button38 path that calls it, which turn the game list in
''' cfg\li.txt and the rom check results in sets.txt into five-line records in myrominfo.txt. Only
''' games that sets.txt reports as good or best available get a record; the bad game and the one
''' missing from sets.txt are dropped. The constructor writes sets.txt before each test, each test
''' writes li.txt as XML or in the older bracketed text form, and both must give Expected.
''' </summary>
Public Class MyRomInfoTests
    Public Sub New()
        ResetCfg()
        ' A parent, its clone, a game reported bad and a game missing from sets.txt.
        WriteCfg("sets.txt", "romset puckman is good", "romset pacman [puckman] is best available",
                 "romset badgame is bad", "3 romsets found, 2 were OK.")
    End Sub

    ''' <summary>
    ''' One record per kept game: the parent name after "name=", its own name, the description, the
    ''' control, and the parent. For the clone pacman this gives "name=puckman", "pacman", "Pac-Man
    ''' (Midway)", "", "puckman"; the control is empty because it has no input element.
    ''' </summary>
    Shared ReadOnly Expected() As String = {
        "name=puckman", "puckman", "PuckMan (Japan set 1)", "joy4way", "puckman",
        "name=puckman", "pacman", "Pac-Man (Midway)", "", "puckman"}

    Shared Sub WriteListXml()
        ' The games come in the order puckman, badgame, pacman, missing, so Expected keeps the
        ' list order with two games skipped.
        WriteCfg("li.txt", "<?xml version=""1.0""?>",
            "<!DOCTYPE mame [", "<!ELEMENT mame (game+)>", "<!ATTLIST mame build CDATA #IMPLIED>",
            "<!ELEMENT game (description, input?)>", "<!ATTLIST game name CDATA #REQUIRED>",
            "<!ATTLIST game cloneof CDATA #IMPLIED>", "<!ATTLIST game romof CDATA #IMPLIED>",
            "<!ELEMENT description (#PCDATA)>", "<!ELEMENT input EMPTY>", "<!ATTLIST input control CDATA #IMPLIED>", "]>",
            "<mame build=""0.106"">",
            "<game name=""puckman"" sourcefile=""pacman.c""><description>PuckMan (Japan set 1)</description><input players=""2"" control=""joy4way"" buttons=""1""/></game>",
            "<game name=""badgame""><description>Bad</description></game>",
            "<game name=""pacman"" sourcefile=""pacman.c"" cloneof=""puckman"" romof=""puckman""><description>Pac-Man (Midway)</description></game>",
            "<game name=""missing""><description>Missing</description></game>",
            "</mame>")
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub LoadWritesOneRecordPerGoodGame(ByVal xml As Boolean)
        ' Both list formats run through the same load and must write the same file.
        If xml Then
            WriteListXml()
        Else
            WriteCfg("li.txt", "game (", vbTab & "name puckman", vbTab & "description ""PuckMan (Japan set 1)""",
                     vbTab & "rom ( name pm1.6e size 4096 )", vbTab & "input ( players 2 control joy4way buttons 1 coins 2 )", ")", "",
                     "game (", vbTab & "name badgame", vbTab & "description ""Bad""", ")", "",
                     "game (", vbTab & "name pacman", vbTab & "description ""Pac-Man (Midway)""", vbTab & "cloneof puckman",
                     vbTab & "romof puckman", ")", "",
                     "game (", vbTab & "name missing", vbTab & "description ""Missing""", ")")
        End If
        ' load is called on its own, with no form open.
        MyRomInfo.load()
        Assert.Equal(Expected, File.ReadAllLines(Cfg("myrominfo.txt")))
    End Sub

    <Fact>
    Public Sub Button38FillsFavoritesWithTheUsersGames()
        WriteListXml()
        Dim f As ultraconfig = StartForm()
        f.Button35.PerformClick()
        f.Button35.PerformClick()
        ' ClosingDialogs closes whatever windows the run opens, so the click returns and the trees
        ' can be checked.
        ClosingDialogs(Sub() f.Button38.PerformClick())
        Assert.Equal(Expected, File.ReadAllLines(Cfg("myrominfo.txt")))
        Assert.Equal({"PuckMan (Japan set 1)", "Pac-Man (Midway)"}, f.TreeView1.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        Assert.Equal({"PuckMan (Japan set 1)", "Pac-Man (Midway)"}, Texts(f.tvMainList, True))
        ' Pac-Man's empty control shows up as its own empty entry in the controller list.
        Assert.Equal({"", "joy4way"}, f.cbControllers.Items.Cast(Of String))
        Assert.Equal(25, f.ProgressBar1.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub SecondRunOfButton38ListsEachGameOnce()
        WriteListXml()
        WriteCfg("myrominfo.txt", Expected)
        WriteCfg("favorites.ini", Expected.Take(5).ToArray())
        WriteCfg("AutoPlay.txt", "1", "5", "puckman")
        WriteCfg("category.txt", "Maze", "2", "1")
        SetConfigLine(24, "Maze")
        Dim f As ultraconfig = StartForm()
        f.Button35.PerformClick()
        f.Button35.PerformClick()
        ClosingDialogs(Sub() f.Button38.PerformClick())
        ' After a second run each game appears once, not twice, and both are ticked, so the labels
        ' count 2.
        Assert.Equal({"*PuckMan (Japan set 1)", "*Pac-Man (Midway)"}, Texts(f.TreeView1))
        Assert.Equal("2 games available in favorites", f.Label35.Text)
        Assert.Equal("2 games available for AutoPlay", f.Label51.Text)
        Assert.Equal({"Maze"}, f.ComboBox16.Items.Cast(Of String))
        ' The rerun must not reset the chosen start category.
        Assert.Equal("Maze", f.ComboBox16.Text)
        f.Close()
    End Sub
End Class
