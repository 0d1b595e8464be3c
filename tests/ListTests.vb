''' <summary>
''' Checks the game trees that are built from cfg\myrominfo.txt, whose five-line records WriteGames
''' writes for four games. It also checks how the form saves filters, ticks, category order and free
''' text into cfg files, and that these come back after Restart. Trees are read through Texts, which
''' returns the texts of the top nodes, only the ticked ones when asked. The constructor runs before
''' each test, so every test starts from the same four games.
''' </summary>
Public Class ListTests
    Public Sub New()
        ResetCfg()
        ' This must come after ResetCfg, so that the test games replace the shipped myrominfo.txt.
        WriteGames()
    End Sub

    <Fact>
    Public Sub MainFilterUnchecksGamesAndKeepsThemUnchecked()
        Dim f As ultraconfig = StartForm()
        f.TabControl1.SelectedTab = f.TabPage2
        ' All four games start ticked.
        Assert.Equal(4, Texts(f.tvMainList, True).Length)
        f.txtFilter.Text = "gal"
        ' The text filter unticks the games that match "gal", here Galaga; any window the click
        ' opens is closed by ClosingDialogs.
        ClosingDialogs(Sub() f.btnFilter.PerformClick())
        Assert.Equal({"PuckMan", "Pac-Man", "Centipede"}, Texts(f.tvMainList, True))
        ' The clones button unticks Pac-Man, whose record names puckman as its parent in its first
        ' and last lines, and keeps PuckMan itself.
        ClosingDialogs(Sub() f.btnClones.PerformClick())
        Assert.Equal({"PuckMan", "Centipede"}, Texts(f.tvMainList, True))
        ' The controller list holds each control value once, here in sorted order.
        Assert.Equal({"joy2way", "joy4way", "trackball"}, f.cbControllers.Items.Cast(Of String))
        f.cbControllers.Text = "trackball"
        ' Filters add up: trackball unticks Centipede on top of the earlier unticks, leaving only
        ' PuckMan.
        ClosingDialogs(Sub() f.btnFilterByController.PerformClick())
        Assert.Equal({"PuckMan"}, Texts(f.tvMainList, True))
        ' mylist.txt holds only the ticked games, in the same five-line format, and Restart ticks
        ' the tree from it.
        Assert.Equal({"name=puckman", "puckman", "PuckMan", "joy4way", "puckman"}, File.ReadAllLines(Cfg("mylist.txt")))
        f = Restart(f)
        Assert.Equal({"PuckMan"}, Texts(f.tvMainList, True))
        f.Close()
    End Sub

    <Fact>
    Public Sub CategoriesHideAndMoveAndKeepTheirOrder()
        WriteCfg("category.txt", "Maze", "2", "1", "Shooter", "1", "1", "Sports", "1", "1")
        Dim f As ultraconfig = StartForm()
        f.TabControl1.SelectedTab = f.TabPage2
        ' Under Mono a check box click raises AfterCheck before MouseDown selects the node.
        f.TreeView2.Nodes(1).Checked = False
        ' Unticking puts a star before the category name in the tree, and the label counts only
        ' the names without a star.
        Assert.Equal({"Maze", "*Shooter", "Sports"}, Texts(f.TreeView2))
        Assert.Equal("2 categories available in ultrastyle", f.Label41.Text)
        f.TreeView2.SelectedNode = f.TreeView2.Nodes(2)
        ' With Sports selected at index 2, Button6 moves it up by one; Button7 below moves Maze
        ' from the top down by one.
        f.Button6.PerformClick()
        Assert.Equal({"Maze", "Sports", "*Shooter"}, Texts(f.TreeView2))
        f.TreeView2.SelectedNode = f.TreeView2.Nodes(0)
        f.Button7.PerformClick()
        Assert.Equal({"Sports", "Maze", "*Shooter"}, Texts(f.TreeView2))
        ' With no node selected, both buttons must do nothing rather than throw.
        f.TreeView2.SelectedNode = Nothing
        f.Button6.PerformClick()
        f.Button7.PerformClick()
        ' The file follows the new tree order, and each category keeps its own two following
        ' lines.
        Assert.Equal({"Sports", "1", "1", "Maze", "2", "1", "*Shooter", "1", "1"}, File.ReadAllLines(Cfg("category.txt")))
        f = Restart(f)
        Assert.Equal({"Sports", "Maze"}, Texts(f.TreeView2, True))
        ' The hidden, starred category is left out of ComboBox16 after Restart.
        Assert.Equal({"Sports", "Maze"}, f.ComboBox16.Items.Cast(Of String))
        Assert.Equal("2 categories available in ultrastyle", f.Label41.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TickedFavoritesAndAutoPlayGamesComeBack()
        WriteCfg("favorites.ini", "name=centiped", "centiped", "Centipede", "trackball", "centiped")
        Dim f As ultraconfig = StartForm()
        f.TabControl1.SelectedTab = f.TabPage7
        f.TreeView1.Nodes(2).Checked = True
        ' Ticking Galaga puts it before the preloaded Centipede, so favorites follow the tree
        ' order, not the order of ticking.
        Assert.Equal({"*Galaga", "*Centipede"}, Texts(f.TreeView1, True))
        Assert.Equal("2 games available in favorites", f.Label35.Text)
        Assert.Equal({"name=galaga", "galaga", "Galaga", "joy2way", "galaga",
                      "name=centiped", "centiped", "Centipede", "trackball", "centiped"}, File.ReadAllLines(Cfg("favorites.ini")))
        f.TabControl1.SelectedTab = f.TabPage3
        f.TreeView3.Nodes(2).Checked = True
        ' Ticking a game in TreeView3 writes AutoPlay.txt, ending with that game's short name.
        Assert.Equal({"0", "5", "galaga"}, File.ReadAllLines(Cfg("AutoPlay.txt")))
        f = Restart(f)
        Assert.Equal({"*Galaga", "*Centipede"}, Texts(f.TreeView1, True))
        Assert.Equal({"*Galaga"}, Texts(f.TreeView3, True))
        f.Close()
    End Sub

    <Fact>
    Public Sub ExternalExesTextComesBack()
        Dim f As ultraconfig = StartForm()
        f.TextBox28.Text = "Emulators" & vbCrLf & "Nes"
        ' The text is written as it stands, line break included, with nothing added at the end,
        ' since ReadAllText compares exactly.
        Assert.Equal(f.TextBox28.Text, File.ReadAllText(Cfg("other.txt")))
        f = Restart(f)
        Assert.Equal("Emulators" & vbCrLf & "Nes", f.TextBox28.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub FontColourComesBackAsSaved()
        SetConfigLine(15, "10")
        SetConfigLine(16, "20")
        SetConfigLine(17, "30")
        SetConfigLine(19, "40")
        SetConfigLine(20, "50")
        SetConfigLine(21, "60")
        Dim f As ultraconfig = StartForm()
        f.TabControl1.SelectedTab = f.TabPage1
        ' A colour dialog closed without a choice leaves its box's own colour, which is saved again.
        ClosingDialogs(Sub() UserClick(f.PictureBox5))
        Assert.Equal({"40", "50", "60"}, {ConfigLine(19), ConfigLine(20), ConfigLine(21)})
        ' A pick made in the open dialog is kept when the dialog is next closed without one.
        Dim pick As New Timer With {.Interval = 100}
        AddHandler pick.Tick, Sub()
                                  ' Stopping first makes the colour get set only once, while the
                                  ' first dialog is open; the 100 ms interval fires before
                                  ' ClosingDialogs' 200 ms timer.
                                  pick.Stop()
                                  f.ColorDialog1.Color = Color.FromArgb(70, 80, 90)
                              End Sub
        pick.Start()
        ClosingDialogs(Sub() UserClick(f.PictureBox1))
        ClosingDialogs(Sub() UserClick(f.PictureBox1))
        Assert.Equal({"70", "80", "90"}, {ConfigLine(15), ConfigLine(16), ConfigLine(17)})
        f = Restart(f)
        ' The colours are compared through ToArgb because Color equality also looks at how the
        ' colour was made, not only its value.
        Assert.Equal(Color.FromArgb(70, 80, 90).ToArgb(), f.PictureBox1.BackColor.ToArgb())
        f.Close()
    End Sub
End Class
