<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: each test starts from the shipped cfg files, writes its own, and starts the form
''' as the program does. Message boxes and dialogs that a handler opens are closed by a timer.
''' </summary>
Module Ui
    Function Cfg(ByVal name As String) As String
        Return Path.Combine(Application.StartupPath, "cfg", name)
    End Function

    Sub ResetCfg()
        Dim dir As String = Path.Combine(Application.StartupPath, "cfg")
        If Directory.Exists(dir) Then Directory.Delete(dir, True)
        Directory.CreateDirectory(dir)
        For Each f As String In Directory.GetFiles(Path.Combine(Application.StartupPath, "shipped"))
            File.Copy(f, Path.Combine(dir, Path.GetFileName(f)))
        Next
    End Sub

    Sub WriteCfg(ByVal name As String, ByVal ParamArray lines() As String)
        File.WriteAllLines(Cfg(name), lines)
    End Sub

    ''' <summary>The shipped config.ini with line n (1-based) replaced.</summary>
    Sub SetConfigLine(ByVal n As Integer, ByVal value As String)
        Dim lines() As String = File.ReadAllLines(Cfg("config.ini"))
        lines(n - 1) = value
        WriteCfg("config.ini", lines)
    End Sub

    Function ConfigLine(ByVal n As Integer) As String
        Return File.ReadAllLines(Cfg("config.ini"))(n - 1)
    End Function

    Function StartForm() As ultraconfig
        Dim f As New ultraconfig
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>cfg\myrominfo.txt with a parent, its clone, a 2-way and a trackball game.</summary>
    Sub WriteGames()
        WriteCfg("myrominfo.txt",
                 "name=puckman", "puckman", "PuckMan", "joy4way", "puckman",
                 "name=puckman", "pacman", "Pac-Man", "joy4way", "puckman",
                 "name=galaga", "galaga", "Galaga", "joy2way", "galaga",
                 "name=centiped", "centiped", "Centipede", "trackball", "centiped")
    End Sub

    ''' <summary>The stubs folder, which the test command puts on PATH.</summary>
    Function Stubs() As String
        Return Environment.GetEnvironmentVariable("PATH").Split(":"c).First(Function(d) File.Exists(Path.Combine(d, "command.com")))
    End Function

    Function Restart(ByVal f As Form) As ultraconfig
        f.Close()
        Return StartForm()
    End Function

    ''' <summary>The texts of the checked (or all) top nodes of a tree.</summary>
    Function Texts(ByVal tv As TreeView, Optional ByVal checkedOnly As Boolean = False) As String()
        Return tv.Nodes.Cast(Of TreeNode).Where(Function(n) n.Checked Or Not checkedOnly).Select(Function(n) n.Text).ToArray()
    End Function

    ''' <summary>A click on a control that has no PerformClick, such as a check box or picture.</summary>
    Sub UserClick(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs act and closes every window it opens besides the forms already open.</summary>
    Sub ClosingDialogs(ByVal act As Action)
        Dim t As New Timer With {.Interval = 200}
        Dim keep As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If Not keep.Contains(frm) Then frm.Close()
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub
End Module
