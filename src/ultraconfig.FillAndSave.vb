' Loads the configuration form's controls from shared settings fields and from text files in the
' cfg folder beside the executable, and writes the favorites, category and auto-play selections
' back to those files. The game trees are built first from the five-line records of myrominfo.txt.
' FillFavs, FillAP and CheckTV then check nodes from favorites.ini, AutoPlay.txt and mylist.txt,
' reading child nodes by index, so they need the trees already filled. The save methods treat a
' leading "*" on a node's text as the selection marker and write the same record layouts the
' loaders read back, so a layout change must be made on both sides. Shared counters such as tgnum,
' Fnum, Ac, TCNum and CNum are reset by the fill methods and shown in labels.
Option Strict Off
Imports System.io
Imports Microsoft.Win32.Registry
Imports Microsoft.Win32

Partial Public Class ultraconfig
    Inherits System.Windows.Forms.Form

    Public Sub Fillout()

        Dim filename1, filename2 As String
        Dim fs1, fs2, fs3 As FileStream
        Dim sr1, sr2, sr3 As StreamReader

        'Fill out favorites
        Dim sname3 As String = Application.StartupPath & "\cfg\favorites.ini"
        ' lmyfile3 is only used further down, to decide whether the favorites start option can be
        ' picked.
        Dim lmyfile3 As New FileInfo(sname3)

        '***InitForms***
        'Screen resolution
        Dim WxH As String = ResW & "x" & ResH
        ' The stored width and height are joined into one key, so ResW = 1280 and ResH = 1024 give
        ' "1280x1024". That key matches no preset and falls to the custom case.
        Select Case WxH
            Case "640x480"
                RB1.Select()
            Case "800x600"
                RB2.Select()
            Case "1024x768"
                RB3.Select()
            ' Any unlisted resolution, including an empty one, selects the custom button and
            ' enables the width and height boxes so the stored numbers can be edited.
            Case Else
                RB4.Select()
                Wbox.Enabled = True
                Hbox.Enabled = True
                Wbox.Text = ResW
                Hbox.Text = ResH
        End Select

        '1. Initial Setup
        ComboBox21.Items.Add("Always")
        ComboBox21.Items.Add("Yes for MAME, No for EXEs")
        ComboBox21.Items.Add("Never")

        '2. Paths
        '-------------
        TextBox1.Text = Trim(MamePath)
        TextBox9.Text = Trim(SnapPath)
        TextBox4.Text = Trim(MameExe)
        TextBox3.Text = Trim(MarqueePath)
        TextBox16.Text = Trim(TitlePath)
        TextBox17.Text = Trim(FlyerPath)
        TextBox18.Text = Trim(CabPath)
        TextBox19.Text = Trim(CPanelPath)
        TextBox21.Text = Trim(CLP)
        TextBox25.Text = Trim(VidPath)
        TextBox26.Text = Trim(MP3Path)

        '3. Visual Elements
        '-------------------
        'Box one
        TextBox8.Text = Fontsize
        Label71.Text = FontR
        Label72.Text = FontG
        Label73.Text = FontB
        ' Each colour string is converted to Integer and must be 0 to 255. A non-numeric value
        ' throws InvalidCastException, and an out-of-range value makes Color.FromArgb throw
        ' ArgumentException.
        PictureBox1.BackColor = Color.FromArgb(CType(FontR, Integer), CType(FontG, Integer), CType(FontB, Integer))
        'Box Two
        Select Case MBC
            Case "random"
                RadioButton11.Checked = True
            Case "static"
                RadioButton12.Checked = True
        End Select
        Label74.Text = MR
        Label75.Text = MG
        Label76.Text = MB
        ' The colour is built from the label texts just assigned, so it carries MR, MG and MB with
        ' the same 0 to 255 rule as above.
        PictureBox5.BackColor = Color.FromArgb(CType(Label74.Text, Integer), CType(Label75.Text, Integer), CType(Label76.Text, Integer))

        '4. List Management
        '----------------
        Select Case DIR
            Case "AZ"
                RadioButton9.Checked = True
            Case "ZA"
                RadioButton10.Checked = True
        End Select
        Select Case AOT
            Case "Always"
                ComboBox21.Text = "Always"
            Case "Yes for MAME, No for EXEs"
                ComboBox21.Text = "Yes for MAME, No for EXEs"
            Case "Never"
                ComboBox21.Text = "Never"
        End Select

        '5. Chooser and Roms
        '-------------------
        'Box 1
        ComboBox17.Items.Add("Small - 17/19 Marquees")
        ComboBox17.Items.Add("Medium - 13/15 Marquees")
        ComboBox17.Items.Add("Large - 11/13 Marquees")
        Select Case Zoom
            Case 1
                ComboBox17.Text = "Small - 17/19 Marquees"
            Case 2
                ComboBox17.Text = "Medium - 13/15 Marquees"
            Case 3
                ComboBox17.Text = "Large - 11/13 Marquees"
        End Select
        ComboBox14.Items.Add("Upright")
        ComboBox14.Items.Add("Cocktail - Clockwise")
        ComboBox14.Items.Add("Cocktail - CounterClockwise")
        ' The stored ACMode keys are lowercase words that differ from the display texts. The save
        ' side has to map the display text back to these same keys.
        Select Case ACMode
            Case "upright"
                ComboBox14.Text = "Upright"
            Case "clockwise"
                ComboBox14.Text = "Cocktail - Clockwise"
            Case "counterclockwise"
                ComboBox14.Text = "Cocktail - CounterClockwise"
        End Select

        'Box 2
        If CubeSpin = "1" Then
            CheckBox1.Checked = True
        End If
        If ShowGameX = "1" Then
            CheckBox2.Checked = True
        End If
        If ShowClock = "1" Then
            CheckBox16.Checked = True
        End If
        If ShowCBinfo = "1" Then
            CheckBox17.Checked = True
        End If
        TextBox7.Text = ScrollStep
        ' With ScrollStep = 5 the labels read "Up 5 Games" and "Down 5 Games".
        Label23.Text = "Up " & ScrollStep.ToString + " Games"
        Label22.Text = "Down " & ScrollStep.ToString + " Games"

        '6. Cube and Game Choose System
        ComboBox13.Items.Add("Standard Cube")
        ComboBox13.Items.Add("Rounded Cube")
        ComboBox13.Items.Add("Oblong Cylinder")
        ComboBox13.Items.Add("Phantom Zone")
        ' CubeStyle 1 to 4 follows the order of the four items just added, and CubeSize uses
        ' lowercase keys like ACMode.
        Select Case CubeStyle
            Case 1
                ComboBox13.Text = "Standard Cube"
            Case 2
                ComboBox13.Text = "Rounded Cube"
            Case 3
                ComboBox13.Text = "Oblong Cylinder"
            Case 4
                ComboBox13.Text = "Phantom Zone"
        End Select
        ComboBox15.Items.Add("Small")
        ComboBox15.Items.Add("Big")
        Select Case CubeSize
            Case "small"
                ComboBox15.Text = "Small"
            Case "big"
                ComboBox15.Text = "Big"
        End Select
        'Skin and sound pack folders, then the event sounds

        TextBox13.Text = SkinFolder
        TextBox14.Text = PackFolder
        If SoundStartup = "1" Then
            CheckBox4.Checked = True
        End If
        If SoundWheelTick = "1" Then
            CheckBox5.Checked = True
        End If
        If SoundSwitchCubeArt = "1" Then
            CheckBox6.Checked = True
        End If
        If SoundJump = "1" Then
            CheckBox7.Checked = True
        End If
        If SoundRunGame = "1" Then
            CheckBox8.Checked = True
        End If
        If SoundFinish = "1" Then
            CheckBox10.Checked = True
        End If
        If SoundAddFavorites = "1" Then
            CheckBox12.Checked = True
        End If
        'GameSelector 1
        TextBox21.Text = CLP
        'GameSelector 2
        ComboBox18.Items.Add("Rounded")
        ComboBox18.Items.Add("Rounded Outline")
        ComboBox18.Items.Add("Plank")
        Select Case MStyle
            Case 1
                ComboBox18.Text = "Rounded"
            Case 2
                ComboBox18.Text = "Rounded Outline"
            Case 3
                ComboBox18.Text = "Plank"
        End Select
        ComboBox19.Items.Add("Trackball: Up & Down")
        ComboBox19.Items.Add("Spinner: Left & Right")
        Select Case MMode
            Case 1
                ComboBox19.Text = "Trackball: Up & Down"
            Case 2
                ComboBox19.Text = "Spinner: Left & Right"
        End Select
        TextBox22.Text = EventVol
        TextBox23.Text = MP3Vol
        If StartUp = "1" Then
            CheckBox15.Checked = True
        End If
        ' The two MButtons keys ending in "i" choose the same combo item as their shorter forms
        ' and also check CheckBox18. So "updni" shows "Up/Down a Letter" with the box checked.
        ComboBox23.Items.Add("Up/Down X# of Games")
        ComboBox23.Items.Add("Up/Down a Letter")
        Select Case MButtons
            Case "xnumg"
                ComboBox23.Text = "Up/Down X# of Games"
            Case "xnumgi"
                ComboBox23.Text = "Up/Down X# of Games"
                CheckBox18.Checked = True
            Case "updn"
                ComboBox23.Text = "Up/Down a Letter"
            Case "updni"
                ComboBox23.Text = "Up/Down a Letter"
                CheckBox18.Checked = True
        End Select

        'Other folders
        TextBox20.Text = CatPath

        '7. Other Settings
        '----------------
        If lmyfile3.Exists Then
            RadioButton2.Enabled = True
        Else
            RadioButton2.Enabled = False
        End If

        Select Case StartMeUp
            Case "All Games"
                RadioButton1.Checked = True
                ComboBox16.Enabled = False
            Case "Favorites"
                RadioButton2.Checked = True
                ComboBox16.Enabled = False
            Case "Last Game"
                RadioButton5.Checked = True
                ComboBox16.Enabled = False
            Case "Filter Wheel"
                RadioButton3.Checked = True
                ComboBox16.Enabled = False
            ' Any StartMeUp value other than the four fixed names is taken as a category name.
            ' RadioButton4 is checked and the name goes into ComboBox16, which is the only case
            ' that leaves ComboBox16 enabled.
            Case Else
                RadioButton4.Checked = True
                ComboBox16.Text = StartMeUp
        End Select
        If Clones = "1" Then
            CheckBox11.Checked = True
        End If

        If AllowAddFav = "1" Then
            CheckBox13.Checked = True
        End If
        If AllowRemFav = "1" Then
            CheckBox19.Checked = True
        End If
        If Other = "1" Then
            CheckBox14.Checked = True
        End If
        ' The speed slider is enabled only when Rotate is "1", but its value is loaded either way.
        If Rotate = "1" Then
            CheckBox9.Checked = True
        Else
            TrackBar1.Enabled = False
        End If
        ' speed must lie within TrackBar1's Minimum to Maximum, or setting Value throws
        ' ArgumentOutOfRangeException.
        TrackBar1.Value = speed
        Label80.Text = TrackBar1.Value
        ComboBox25.Items.Add("Shutdown Dialog")
        ComboBox25.Items.Add("Shutdown Immediately")
        ComboBox25.Items.Add("Exit ultrastyle")
        ComboBox25.Text = ShutDown

        'Other
        filename1 = Application.StartupPath & "\cfg\other.txt"
        fs2 = New FileStream(filename1, FileMode.Open, FileAccess.Read, FileShare.Read)
        sr2 = New StreamReader(fs2)

        TextBox28.Text = sr2.ReadToEnd
        sr2.Close()
        fs2.Close()

        'Readme1st
        filename1 = Application.StartupPath & "\readme1st.txt"
        fs1 = New FileStream(filename1, FileMode.Open, FileAccess.Read, FileShare.Read)
        sr1 = New StreamReader(fs1)

        TextBox24.Text = sr1.ReadToEnd
        sr1.Close()
        fs1.Close()

        'RelNotes
        filename2 = Application.StartupPath & "\release.txt"
        fs3 = New FileStream(filename2, FileMode.Open, FileAccess.Read, FileShare.Read)
        sr3 = New StreamReader(fs3)

        TextBox27.Text = sr3.ReadToEnd
        sr3.Close()
        fs3.Close()

        Label8.Text = "Welcome to the Setup Wizard"
        Label65.Text = "This Wizard will guide you though the required steps to create the support files for ultrastyle. There are 4 main steps. The first step uses the MAME executable to generate files that give information on all of your ROMs. Step two will use the files from the first step to create the main support files for ultrastyle. Step three is optional. The last step is to set your personal preferences using the rest of the tabs. Choose 'New Setup' if this is the first time your setting up ultrastyle. Choose 'Added ROMs' if you have added new ROMs. Choose 'New version of MAME' if you have installed and configured a new version of MAME/M32."
        ComboBox24.Items.Add("Hotfix .106 or Newer")
        ComboBox24.Items.Add("Version .84 or Newer")
        ComboBox24.Items.Add("Version .83 or Older")
        ' The first of the three options is preselected each time the form is filled.
        ComboBox24.Text = "Hotfix .106 or Newer"
        NEX = 2
    End Sub

    ''' <summary>
    ''' Switches off the same thirteen combo boxes that EnableCombos switches on, and first sets
    ''' their background to white. EnableCombos does not touch BackColor, so the white stays after
    ''' re-enabling.
    ''' </summary>
    Public Sub DisableCombos()
        ComboBox2.BackColor = Color.White
        ComboBox3.BackColor = Color.White
        ComboBox4.BackColor = Color.White
        ComboBox5.BackColor = Color.White
        ComboBox7.BackColor = Color.White
        ComboBox6.BackColor = Color.White
        ComboBox8.BackColor = Color.White
        ComboBox9.BackColor = Color.White
        ComboBox11.BackColor = Color.White
        ComboBox20.BackColor = Color.White
        ComboBox10.BackColor = Color.White
        ComboBox12.BackColor = Color.White
        ComboBox26.BackColor = Color.White

        ComboBox2.Enabled = False
        ComboBox3.Enabled = False
        ComboBox4.Enabled = False
        ComboBox5.Enabled = False
        ComboBox7.Enabled = False
        ComboBox6.Enabled = False
        ComboBox8.Enabled = False
        ComboBox9.Enabled = False
        ComboBox11.Enabled = False
        ComboBox20.Enabled = False
        ComboBox10.Enabled = False
        ComboBox12.Enabled = False
        ComboBox26.Enabled = False
    End Sub

    ''' <summary>
    ''' Re-enables the thirteen combo boxes that DisableCombos turns off, leaving their background
    ''' and contents unchanged.
    ''' </summary>
    Public Sub EnableCombos()
        ComboBox2.Enabled = True
        ComboBox3.Enabled = True
        ComboBox4.Enabled = True
        ComboBox5.Enabled = True
        ComboBox7.Enabled = True
        ComboBox6.Enabled = True
        ComboBox8.Enabled = True
        ComboBox9.Enabled = True
        ComboBox11.Enabled = True
        ComboBox20.Enabled = True
        ComboBox10.Enabled = True
        ComboBox12.Enabled = True
        ComboBox26.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds one top-level node per game in myrominfo.txt, with the long name as the node text.
    ''' Children are at fixed indexes: 0 is the short name and 1 is the record's first line. Only
    ''' for TreeView1 and tvMainList, 2 is the clone name and 3 is the dir name. FillFavs, FillAP,
    ''' SaveFav and SaveAutoPlay read children by these indexes.
    ''' </summary>
    Public Sub FillTree1and3and4(ByVal TV As TreeView)
        'TV=Treeview to fill using: FillTree1and3and4(Treeview1)

        'Fill tree1
        Dim filename1, gname, fname, longname, direname As String
        Dim myTreeViewItem As TreeNode

        'fill the treeview with the games from the rom info list.
        Dim sname1 As String = Application.StartupPath & "\cfg\myrominfo.txt"
        Dim lmyfile1 As New FileInfo(sname1)
        ' Each fill starts from an empty tree, with its count of checked games at zero.
        TV.Nodes.Clear()
        ' Fnum and Ac are reset by comparing references to the form's trees, while the child
        ' layout below is chosen by the Name property. A tree whose Name differs from its field
        ' gets only two children.
        If TV Is TreeView1 Then Fnum = 0
        If TV Is TreeView3 Then Ac = 0
        tgnum = 0  'Total number of games
        If lmyfile1.Exists Then
            'go and open "myrominfo.txt" to pick out all of the gamenames
            filename1 = Application.StartupPath & "\cfg\myrominfo.txt"
            Dim fs1 As New FileStream(filename1, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim sr1 As New StreamReader(fs1)
            Dim mrirow As String

            ' Each pass consumes exactly five lines, so the file must hold whole five-line
            ' records. Peek is only checked before the first line of each record.
            While sr1.Peek <> -1
                'read one game entry from myrominfo.txt
                mrirow = sr1.ReadLine              'just a line
                gname = sr1.ReadLine               'shortname
                longname = sr1.ReadLine            'longname
                fname = sr1.ReadLine               'clonename
                direname = sr1.ReadLine            'dirname

                With TV
                    myTreeViewItem = .Nodes.Add(longname)
                    myTreeViewItem.Nodes.Add(gname)
                    myTreeViewItem.Nodes.Add(mrirow)
                    ' Clone and dir children are added only for these two names. SaveFav reads
                    ' Nodes(2) and Nodes(3), so it works only on a tree filled under one of them.
                    If TV.Name = "TreeView1" Or TV.Name = "tvMainList" Then
                        myTreeViewItem.Nodes.Add(fname)
                        myTreeViewItem.Nodes.Add(direname)
                    End If
                End With
                ' tgnum counts records read, so 120 five-line records give tgnum = 120.
                tgnum = tgnum + 1

            End While
            sr1.Close()
            fs1.Close()
            ' The total label and Count are only refreshed when the main list is the tree being
            ' filled.
            If TV.Name = "tvMainList" Then
                lblTotal.Text = tgnum.ToString & " Games Total"
                Count()
            End If
        Else
            ' A missing myrominfo.txt leaves the tree empty, with tgnum and Fnum at zero.
            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds TreeView2 and ComboBox16 from category.txt, which holds three-line records: name, a
    ''' text value and an integer. TCNum counts every category and CNum counts those not starred.
    ''' </summary>
    Public Sub FillTree2()
        Dim filename1 As String
        Dim myTreeViewItem As TreeNode
        Dim sname1 As String = Application.StartupPath & "\cfg\category.txt"
        Dim lmyfile1 As New FileInfo(sname1)
        TCNum = 0
        CNum = 0
        TreeView2.Nodes.Clear()
        ' The list is filled anew, and the chosen sub-category is chosen again below.
        Dim Chosen As String = ComboBox16.Text
        ComboBox16.Items.Clear()
        If lmyfile1.Exists Then
            TreeView2.Enabled = True
            'go and open "category.txt" to pick out all of the categories
            filename1 = Application.StartupPath & "\cfg\category.txt"
            Dim fs1 As New FileStream(filename1, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim sr1 As New StreamReader(fs1)
            Dim mrirow As String

            While sr1.Peek <> -1
                'read one category entry from category.txt
                mrirow = sr1.ReadLine              'category name
                readnum = sr1.ReadLine
                ' The third line of each record goes through CInt, so a non-numeric line throws
                ' InvalidCastException and stops the fill.
                readcnum = CInt(sr1.ReadLine)

                With TreeView2
                    myTreeViewItem = .Nodes.Add(mrirow)
                    myTreeViewItem.Checked = True
                    myTreeViewItem.Nodes.Add(readnum)
                    myTreeViewItem.Nodes.Add(CStr(readcnum))
                    TCNum = TCNum + 1
                    CNum = CNum + 1
                    ' A name starting with "*" is drawn red with its children, left unchecked and
                    ' taken back out of CNum. With 10 records of which 2 are starred, TCNum is 10
                    ' and CNum is 8. The last starred node read ends up as the selected node.
                    If mrirow.StartsWith("*") Then
                        TreeView2.SelectedNode = myTreeViewItem
                        myTreeViewItem.ForeColor = Color.Red
                        myTreeViewItem.Nodes(0).ForeColor = Color.Red
                        myTreeViewItem.Nodes(1).ForeColor = Color.Red
                        myTreeViewItem.Checked = False
                        CNum = CNum - 1
                    End If
                End With

                ' Starred categories are kept out of the sub-category choices, so a StartMeUp
                ' naming one cannot be picked from the list.
                If mrirow.StartsWith("*") Then
                Else
                    ComboBox16.Items.Add(mrirow)
                End If

            End While
            sr1.Close()
            fs1.Close()
            ' The remembered text is put back after refilling the items. When the file is missing,
            ' the items stay empty and the old text is not restored.
            ComboBox16.Text = Chosen
        Else
            ' A disabled TreeView2 is what makes SaveCat skip writing, so a missing category.txt
            ' is not created by saving.
            TreeView2.Enabled = False
        End If

        Label40.Text = TCNum.ToString + " categories total"
        Label41.Text = CNum.ToString + " categories available in ultrastyle"

    End Sub

    ''' <summary>
    ''' Checks main-list games named in mylist.txt, which uses the same five-line record layout as
    ''' myrominfo.txt but is matched on the long name only.
    ''' </summary>
    Public Sub CheckTV()
        'Check tvMainList
        Dim filename1, longname As String
        Dim myTreeViewItem As TreeNode
        Dim sname1 As String = Application.StartupPath & "\cfg\mylist.txt"
        Dim lmyfile1 As New FileInfo(sname1)
        'if file exists open it and check the listed games
        If lmyfile1.Exists Then

            'go and open "mylist.txt" to pick out all of the gamenames
            filename1 = Application.StartupPath & "\cfg\mylist.txt"
            Dim fs1 As New FileStream(filename1, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim sr1 As New StreamReader(fs1)
            Dim mrirow As String

            While sr1.Peek <> -1
                'read one game entry from mylist.txt
                mrirow = sr1.ReadLine              'just a line
                mrirow = sr1.ReadLine              'shortname
                longname = sr1.ReadLine            'longname
                mrirow = sr1.ReadLine              'clonename
                mrirow = sr1.ReadLine              'dirname

                ' Only the first node whose text equals the long name is checked. Setting Checked
                ' raises the TreeView's BeforeCheck and AfterCheck events for that node.
                For Each myTreeViewItem In tvMainList.Nodes
                    If myTreeViewItem.Text = longname Then
                        myTreeViewItem.Checked = True
                        Exit For
                    End If
                Next

            End While
            sr1.Close()
            fs1.Close()
            lblTotal.Text = tgnum.ToString & " Games Total"
        Else
            ' Without mylist.txt every game in an enabled main list is checked. cnt counts only
            ' nodes that were unchecked before, and Wait is True for the whole loop and False
            ' again afterwards.
            Dim cnt As Integer = 0
            Wait = True
            If tvMainList.Enabled = True Then
                For Each myTreeViewItem In tvMainList.Nodes
                    If myTreeViewItem.Checked = False Then
                        myTreeViewItem.Checked = True
                        cnt = cnt + 1
                    End If
                Next
            End If
            Wait = False
            lblGamesLeft.Text = cnt.ToString & " Games Checked"
        End If
    End Sub

    ''' <summary>
    ''' Checks TreeView1 games listed in favorites.ini, which holds five-line records whose first
    ''' line is compared with child node 1, the record's first line from myrominfo.txt.
    ''' </summary>
    Public Sub FillFavs()
        'Fill out favorites
        Dim filename1, gname As String
        Dim myTreeViewItem As TreeNode

        'check the favorite games in treeview1
        Dim sname1 As String = Application.StartupPath & "\cfg\favorites.ini"
        Dim lmyfile1 As New FileInfo(sname1)
        If lmyfile1.Exists Then
            'go and open "favorites.ini" to pick out all of the gamenames
            filename1 = Application.StartupPath & "\cfg\favorites.ini"
            Dim fs1 As New FileStream(filename1, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim sr1 As New StreamReader(fs1)
            Dim mrirow As String

            While sr1.Peek <> -1
                'read one game entry from favorites.ini
                mrirow = sr1.ReadLine              'favorite
                gname = sr1.ReadLine               'shortname
                gname = sr1.ReadLine               'longname
                gname = sr1.ReadLine               'clonename
                gname = sr1.ReadLine               'dirname

                For Each myTreeViewItem In TreeView1.Nodes
                    ' Every matching node is checked and selected, with no early exit, so the last
                    ' match stays selected. The cost grows with records times nodes.
                    If myTreeViewItem.Nodes(1).Text = mrirow Then
                        TreeView1.SelectedNode = myTreeViewItem
                        myTreeViewItem.Checked = True
                    End If
                Next

            End While
            sr1.Close()
            fs1.Close()

        End If

        ' Both labels show the shared counters. Fnum is only reset in FillTree1and3and4, not
        ' counted here.
        Label34.Text = tgnum.ToString & " games total"
        Label35.Text = Fnum.ToString & " games available in favorites"
    End Sub

    ''' <summary>
    ''' Reads AutoPlay.txt: the first line is the on flag (Ton), the second is the time (Time), and
    ''' each further line is one game. The file must exist, because FileMode.Open throws if it is
    ''' missing.
    ''' </summary>
    Public Sub FillAP()
        Dim filename As String = Application.StartupPath & "\cfg\AutoPlay.txt"
        Dim fs As FileStream = New FileStream(filename, FileMode.Open, FileAccess.Read, FileShare.Read)
        Dim sr As StreamReader = New StreamReader(fs)
        Dim myTreeViewItem As TreeNode
        Dim sAllRows As String

        sAllRows = sr.ReadLine
        Ton = sAllRows
        sAllRows = sr.ReadLine
        Time = sAllRows
        While sr.Peek <> -1
            sAllRows = sr.ReadLine()
            For Each myTreeViewItem In TreeView3.Nodes
                ' Each stored line is prefixed with "name=" before comparing with child node 1.
                ' SaveAutoPlay strips exactly those five characters, so "name=pacman" is saved as
                ' "pacman" and matches again on load.
                If myTreeViewItem.Nodes(1).Text = "name=" & sAllRows Then
                    TreeView3.SelectedNode = myTreeViewItem
                    myTreeViewItem.Checked = True
                End If
            Next
        End While
        sr.Close()
        fs.Close()

        Label50.Text = tgnum.ToString & " games total"
        Label51.Text = Ac.ToString & " games available for AutoPlay"

        ' The time is shown either way, but its box is only editable when Ton is "1".
        If Ton = "1" Then
            CheckBox3.Checked = True
            TextBox15.Text = Time
        Else
            CheckBox3.Checked = False
            TextBox15.Text = Time
            TextBox15.Enabled = False
        End If

    End Sub

    'Fills out listbox items
    Public Sub FillList()
        'Add items to listbox.
        ListBox1.Items.Add("Paths")
        ListBox1.Items.Add("Controls")
        ListBox1.Items.Add("Visual Elements")
        ListBox1.Items.Add("Sound")
        ListBox1.Items.Add("Show / Hide")
        ListBox1.Items.Add("Startup / Shutdown")
        ' Selecting index 0 picks "Paths" and raises the list's SelectedIndexChanged event.
        ListBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Rewrites favorites.ini from scratch, since FileMode.Create truncates it. Only nodes whose
    ''' text starts with "*" are written, so with none starred the file is left empty but still
    ''' exists.
    ''' </summary>
    Public Sub SaveFav()
        'save the favorites in treeview1
        Dim tname As String = Application.StartupPath & "\cfg\favorites.ini"
        Dim fs4 As New FileStream(tname, FileMode.Create, FileAccess.Write, FileShare.ReadWrite)
        Dim sw1 As New StreamWriter(fs4)
        Dim myTreeViewItem As TreeNode
        For Each myTreeViewItem In TreeView1.Nodes
            'Write the starred ones to the file
            Star = myTreeViewItem.Text
            If Star.StartsWith("*") Then
                Dim na3 As String = myTreeViewItem.Text
                ' The marker is dropped, so "*Galaga" is written as "Galaga".
                Name = na3.Substring(1)  'select the text without the first letter
                Dim na1 As String = myTreeViewItem.Nodes(0).Text
                Dim na2 As String = myTreeViewItem.Nodes(1).Text
                Dim na4 As String = myTreeViewItem.Nodes(2).Text
                Dim na5 As String = myTreeViewItem.Nodes(3).Text
                ' The writes follow the myrominfo.txt order: record line, short name, long name,
                ' clone name, dir name. FillFavs can then match the first line against child node
                ' 1.
                sw1.WriteLine(na2)
                sw1.WriteLine(na1)
                sw1.WriteLine(Name)
                sw1.WriteLine(na4)
                sw1.WriteLine(na5)
            End If
        Next
        sw1.Flush()
        sw1.Close()
        fs4.Close()
    End Sub

    ''' <summary>
    ''' Writes every category node, starred or not, as name plus its two children, matching the
    ''' three-line layout FillTree2 reads. Starred names keep their "*" and come back red and
    ''' unchecked.
    ''' </summary>
    Public Sub SaveCat()
        'save the categories in treeview2
        If TreeView2.Enabled = True Then
            Dim cname As String = Application.StartupPath & "\cfg\category.txt"
            Dim fs5 As New FileStream(cname, FileMode.Create, FileAccess.Write, FileShare.ReadWrite)
            Dim sw2 As New StreamWriter(fs5)
            Dim myTreeViewItem2 As TreeNode
            For Each myTreeViewItem2 In TreeView2.Nodes
                sw2.WriteLine(myTreeViewItem2.Text)
                sw2.WriteLine(myTreeViewItem2.Nodes(0).Text)
                sw2.WriteLine(myTreeViewItem2.Nodes(1).Text)
            Next
            sw2.Flush()
            sw2.Close()
            fs5.Close()
        Else
            'dont save categories
        End If

    End Sub

    ''' <summary>
    ''' Rewrites AutoPlay.txt as the Ton flag, the time, then one line per starred TreeView3 game.
    ''' </summary>
    Public Sub SaveAutoPlay()
        Dim tname As String = Application.StartupPath & "\cfg\AutoPlay.txt"
        Dim fs6 As New FileStream(tname, FileMode.Create, FileAccess.Write, FileShare.ReadWrite)
        Dim sw3 As New StreamWriter(fs6)
        Dim myTreeViewItemAP As TreeNode

        sw3.WriteLine(Ton)
        ' The time comes from the text box, not the Time field, so unsaved edits in the box are
        ' what get stored.
        sw3.WriteLine(TextBox15.Text)

        For Each myTreeViewItemAP In TreeView3.Nodes
            Star = myTreeViewItemAP.Text
            If Star.StartsWith("*") Then
                Dim na2 As String = myTreeViewItemAP.Nodes(1).Text
                ' Dropping the first five characters removes the "name=" prefix that FillAP adds
                ' back when matching. A child text shorter than five characters makes Substring
                ' throw ArgumentOutOfRangeException.
                Name = na2.Substring(5)  'select the text without the first five chars
                sw3.WriteLine(Name)
            End If
        Next
        sw3.Flush()
        sw3.Close()
        fs6.Close()
    End Sub

End Class
