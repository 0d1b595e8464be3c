' Loads this settings form from the cfg folder, then keeps a set of shared fields and cfg files in
' step with the user's edits. At load, the game trees and lists are filled and config.ini is read
' one value per line in a fixed order. An optional catpath.ini supplies CatPath, the font list is
' bound and the controls are primed; LoadFinish stays False all that time and turns True last.
' Nearly every handler below writes a shared field from its control and then calls SaveConfig, or
' SaveAutoPlay for the autoplay box, but only once LoadFinish is True, so priming the controls at
' load saves nothing and raises no message boxes. ListBox1 acts as a menu that shows one set of
' group boxes at a time, and the GotFocus handlers put a hint for the focused field in StatusBar1.
Imports System.IO
Imports System.Drawing.Text
Imports System.Windows
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO.File
Imports Microsoft.Win32

Partial Public Class ultraconfig
    Inherits System.Windows.Forms.Form

#Region "Init"

    Private Sub ultraconfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Cleared first so that every handler which tests LoadFinish skips saving and warnings
        ' while the controls are filled and primed below.
        LoadFinish = False

        FillLists()

        ' Read Config.ini
        Dim sFilePath As String = Application.StartupPath + "\cfg\config.ini"
        ' FileMode.Open needs config.ini to exist; with no file the constructor throws and no
        ' later line of this method runs, so LoadFinish stays False.
        Dim fs As New FileStream(sFilePath, FileMode.Open, FileAccess.Read, FileShare.Read)
        Dim sr As New StreamReader(fs)

        ' Values are taken purely by position, one per line, 70 lines in this exact order;
        ' whatever writes config.ini must use the same order, since an inserted or dropped line
        ' shifts every later value into the wrong field. Once the file runs out, ReadLine returns
        ' Nothing for each remaining field.
        ResW = sr.ReadLine
        ResH = sr.ReadLine
        MamePath = sr.ReadLine
        MameExe = sr.ReadLine
        MarqueePath = sr.ReadLine
        SnapPath = sr.ReadLine
        TitlePath = sr.ReadLine
        FlyerPath = sr.ReadLine
        CabPath = sr.ReadLine
        CPanelPath = sr.ReadLine
        VidPath = sr.ReadLine
        MP3Path = sr.ReadLine
        ChooseFont = sr.ReadLine
        Fontsize = sr.ReadLine
        FontR = sr.ReadLine
        FontG = sr.ReadLine
        FontB = sr.ReadLine
        MBC = sr.ReadLine
        MR = sr.ReadLine
        MG = sr.ReadLine
        MB = sr.ReadLine
        CLP = sr.ReadLine
        AOT = sr.ReadLine
        StartMeUp = sr.ReadLine
        Clones = sr.ReadLine
        AllowAddFav = sr.ReadLine
        AllowRemFav = sr.ReadLine
        Other = sr.ReadLine
        ShutDown = sr.ReadLine
        C2in = sr.ReadLine
        C3in = sr.ReadLine
        C4in = sr.ReadLine
        C5in = sr.ReadLine
        C6in = sr.ReadLine
        C7in = sr.ReadLine
        C8in = sr.ReadLine
        C9in = sr.ReadLine
        C10in = sr.ReadLine
        C11in = sr.ReadLine
        C12in = sr.ReadLine
        C20in = sr.ReadLine
        C26in = sr.ReadLine
        ScrollStep = sr.ReadLine
        ACMode = sr.ReadLine
        Zoom = sr.ReadLine
        CubeSpin = sr.ReadLine
        ShowGameX = sr.ReadLine
        CubeStyle = sr.ReadLine
        CubeSize = sr.ReadLine
        SkinFolder = sr.ReadLine
        PackFolder = sr.ReadLine
        SoundStartup = sr.ReadLine
        SoundWheelTick = sr.ReadLine
        SoundSwitchCubeArt = sr.ReadLine
        SoundJump = sr.ReadLine
        SoundRunGame = sr.ReadLine
        SoundFinish = sr.ReadLine
        SoundAddFavorites = sr.ReadLine
        MStyle = sr.ReadLine
        MMode = sr.ReadLine
        EventVol = sr.ReadLine
        MP3Vol = sr.ReadLine
        ShowClock = sr.ReadLine
        ShowCBinfo = sr.ReadLine
        MButtons = sr.ReadLine
        DIR = sr.ReadLine
        Rotate = sr.ReadLine
        speed = sr.ReadLine
        StartUp = sr.ReadLine
        Controller = sr.ReadLine

        ' Closing the reader also closes fs, so the second Close has no further effect.
        sr.Close()
        fs.Close()

        'read CatPath.ini
        If System.IO.File.Exists(Application.StartupPath + "\cfg\catpath.ini") Then

            ' Only the first line of catpath.ini is used; when the file is absent CatPath keeps
            ' whatever value it already had.
            Dim sFilePath2 As String = Application.StartupPath + "\cfg\catpath.ini"
            Dim fs2 As New FileStream(sFilePath2, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim sr2 As New StreamReader(fs2)
            CatPath = sr2.ReadLine
            sr2.Close()
            fs2.Close()
        End If

        ' This gets a list of fonts installed on the system
        Dim InstalledFonts As InstalledFontCollection
        ' Each installed family becomes an item of ComboBox1, and DisplayMember shows its Name;
        ' the list is bound before ComboBox1.Text is set so that the saved font name can match an
        ' item.
        InstalledFonts = New InstalledFontCollection
        ComboBox1.DataSource = InstalledFonts.Families
        ComboBox1.DisplayMember = "Name"

        ' Lets write loaded values to the dialogs
        ComboBox1.Text = ChooseFont

        ' Lets get the fields primed
        Call FillKeyCombos()
        ' FillKeyCombos and Fillout both run while LoadFinish is still False, so any handler they
        ' set off updates fields without saving or showing message boxes.
        Call Fillout()

        'Show/Hide tab0
        If System.IO.File.Exists(Application.StartupPath + "\cfg\sw") Then
            ' The mere presence of a file named sw in cfg decides this; with TabPage0 removed
            ' every later page moves down one index, which ListBox1_SelectedIndexChanged allows
            ' for.
            TabControl1.TabPages.Remove(TabPage0)
        Else
            CheckBox21.Checked = True
        End If

        ' There has to be a better way, this is just to set something by default
        RadioButton6.Checked = True

        FillList()

        ' From here on, each guarded handler saves its change as soon as it happens.
        LoadFinish = True

    End Sub

    ''' <summary>
    ''' Fills the game trees, the categories and the controller types from the cfg files, at load
    ''' and again when the Setup Wizard has rebuilt myrominfo.txt. LoadFinish is False meanwhile.
    ''' </summary>
    Private Sub FillLists()
        ' TreeView1, TreeView3 and tvMainList are filled by the same routine; FillFavs and FillAP
        ' run right after their own tree is filled and before that tree's top node is selected.
        FillTree1and3and4(TreeView1)
        FillFavs()
        TreeView1.SelectedNode = TreeView1.TopNode

        FillTree2()
        TreeView2.SelectedNode = TreeView2.TopNode

        FillTree1and3and4(TreeView3)
        FillAP()
        TreeView3.SelectedNode = TreeView3.TopNode

        FillTree1and3and4(tvMainList)
        tvMainList.SelectedNode = tvMainList.TopNode
        CheckTV()

        GetControllerTypes()

        ' Setting SelectedIndex to 0 on an empty ComboBox throws ArgumentOutOfRangeException,
        ' hence the count test.
        If cbControllers.Items.Count > 0 Then cbControllers.SelectedIndex = 0
    End Sub

#End Region

#Region "Main"


    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Make everything invisible
        If TabControl1.TabPages.Item(0).Text = "Config" Then
            Dim ctrl As Control
            For Each ctrl In TabControl1.TabPages.Item(0).Controls
                If TypeOf ctrl Is GroupBox Then ctrl.Visible = False
            Next
        Else
            Dim ctrl As Control
            For Each ctrl In TabControl1.TabPages.Item(1).Controls
                If TypeOf ctrl Is GroupBox Then ctrl.Visible = False
            Next
        End If

        ' Start setting Visible properties based on the SelectedIndex

        If ListBox1.SelectedIndex = 0 Then
            GroupBox2.Visible = True
            GroupBox20.Visible = True
            GroupBox21.Visible = True
            GroupBox11.Visible = True
        End If
        If ListBox1.SelectedIndex = 1 Then
            GroupBox28.Visible = True
            GroupBox8.Visible = True
            GroupBox18.Visible = True
            GroupBox29.Visible = True
            GroupBox9.Visible = True
        End If
        If ListBox1.SelectedIndex = 2 Then
            GroupBox27.Visible = True
            GroupBox17.Visible = True
            GroupBox5.Visible = True
            GroupBox1.Visible = True
            GroupBox10.Visible = True
            GroupBox3.Visible = True
            GroupBox4.Visible = True
            GroupBox36.Visible = True
            GroupBox37.Visible = True

        End If
        If ListBox1.SelectedIndex = 5 Then
            GroupBox26.Visible = True
            GroupBox15.Visible = True
            GroupBox35.Visible = True
        End If
        If ListBox1.SelectedIndex = 4 Then
            GroupBox22.Visible = True
            GroupBox14.Visible = True
            GroupBox25.Visible = True
            GroupBox16.Visible = True
            GroupBox6.Visible = True
        End If
        If ListBox1.SelectedIndex = 3 Then
            GroupBox13.Visible = True
            GroupBox19.Visible = True
        End If

        ' The collection is forced only after load, so selection changes made while priming do not
        ' trigger it.
        If LoadFinish = True Then GC.Collect()

    End Sub

#Region "PathStuff"

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FolderBrowserDialog1.Description = "Path to MAME Folder"
        ' Every folder chosen through these buttons is stored with a trailing backslash added, so
        ' a drive root such as C:\ comes back as C:\\.
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then TextBox1.Text = FolderBrowserDialog1.SelectedPath + "\"
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FolderBrowserDialog1.Description = "Path to Marquees Folder"
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then TextBox3.Text = FolderBrowserDialog1.SelectedPath + "\"
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        FolderBrowserDialog1.Description = "Path to Snapshots Folder"
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then TextBox9.Text = FolderBrowserDialog1.SelectedPath + "\"
    End Sub
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        FolderBrowserDialog1.Description = "Path to Titles Folder"
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then TextBox16.Text = FolderBrowserDialog1.SelectedPath + "\"
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        FolderBrowserDialog1.Description = "Path to Flyers Folder"
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then TextBox17.Text = FolderBrowserDialog1.SelectedPath + "\"
    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        FolderBrowserDialog1.Description = "Path to Cabinets Folder"
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then TextBox18.Text = FolderBrowserDialog1.SelectedPath + "\"
    End Sub
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        FolderBrowserDialog1.Description = "Path to CPanel Folder"
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then TextBox19.Text = FolderBrowserDialog1.SelectedPath + "\"
    End Sub
    Private Sub TextBox21_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21.GotFocus
        StatusBar1.Text = "It's OK to leave this blank. For cocktail mode, use -ROL or -ROR."
    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        FolderBrowserDialog1.Description = "Path to Background Skin Folder"
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            Dim src As String
            Dim srcpos As Integer
            src = FolderBrowserDialog1.SelectedPath
            src = StrReverse(src)
            srcpos = InStr(src, "\")
            ' For a drive root such as E:\ the reversed text starts with the backslash, so srcpos
            ' is 1 and the stored name is empty.
            src = src.Substring(0, srcpos - 1)
            src = StrReverse(src)
            TextBox13.Text = src
        End If
    End Sub
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        FolderBrowserDialog1.Description = "Path to Sound Pack Folder"
        ' Same last-folder-name extraction as Button17_Click, writing the sound pack's folder name
        ' into TextBox14.
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            Dim src As String
            Dim srcpos As Integer
            src = FolderBrowserDialog1.SelectedPath
            src = StrReverse(src)
            srcpos = InStr(src, "\")
            src = src.Substring(0, srcpos - 1)
            src = StrReverse(src)
            TextBox14.Text = src
        End If
    End Sub
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        FolderBrowserDialog1.Description = "Path to Attract Videos"
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then TextBox25.Text = FolderBrowserDialog1.SelectedPath + "\"
    End Sub
    Private Sub TextBox25_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.GotFocus
        StatusBar1.Text = "Leave this box blank if you have no attract videos"
    End Sub
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        FolderBrowserDialog1.Description = "Path to MP3 Directory"
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then TextBox26.Text = FolderBrowserDialog1.SelectedPath + "\"
    End Sub
    Private Sub TextBox26_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.GotFocus
        StatusBar1.Text = "Leave this box blank if you do not wish to have background MP3s"
    End Sub

#End Region

#Region "General"

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ColorDialog1.FullOpen = True
        ' The dialog starts at the box's own colour. Its result is not checked, so Cancel returns
        ' that starting colour, which is still shown and saved.
        ColorDialog1.Color = PictureBox1.BackColor
        'Show the dialog.
        ColorDialog1.ShowDialog()
        PictureBox1.BackColor = ColorDialog1.Color
        ' The three labels show the colour's components as numbers from 0 to 255; after load, the
        ' black-text warning appears on every pick, whatever colour was chosen.
        Label71.Text = ColorDialog1.Color.R.ToString
        Label72.Text = ColorDialog1.Color.G.ToString
        Label73.Text = ColorDialog1.Color.B.ToString
        If LoadFinish = True Then MsgBox("If RGB is 0,0,0, the text will be invisible.")
        If LoadFinish = True Then SaveConfig()
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        ColorDialog1.FullOpen = True
        ' Same flow as PictureBox1_Click but without the warning, so Cancel here also keeps and
        ' saves the starting colour.
        ColorDialog1.Color = PictureBox5.BackColor
        'Show the dialog.
        ColorDialog1.ShowDialog()
        PictureBox5.BackColor = ColorDialog1.Color
        Label74.Text = ColorDialog1.Color.R.ToString
        Label75.Text = ColorDialog1.Color.G.ToString
        Label76.Text = ColorDialog1.Color.B.ToString
        If LoadFinish Then SaveConfig()
    End Sub
    ''' <summary>
    ''' Click is raised by the user's choice, not when code sets Checked; each fixed size disables
    ''' the width and height boxes and writes ResW and ResH directly, here 640 by 480.
    ''' </summary>
    Private Sub RB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.Click
        If RB1.Checked Then
            Wbox.Enabled = False
            Hbox.Enabled = False
            ResW = 640
            ResH = 480
            If LoadFinish Then SaveConfig()
        End If
    End Sub
    Private Sub RB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.Click
        If RB2.Checked Then
            Wbox.Enabled = False
            Hbox.Enabled = False
            ResW = 800
            ResH = 600
            If LoadFinish Then SaveConfig()
        End If
    End Sub
    Private Sub RB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB3.Click
        If RB3.Checked Then
            Wbox.Enabled = False
            Hbox.Enabled = False
            ResW = 1024
            ResH = 768
            If LoadFinish Then SaveConfig()
        End If
    End Sub
    Private Sub RB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB4.Click
        ' The custom choice changes neither ResW nor ResH; it only enables Wbox and Hbox so sizes
        ' can be typed, and saves with the values ResW and ResH already hold.
        If RB4.Checked Then
            If LoadFinish = True Then MsgBox("Please be positive a resolution works on your video card before you enter it here.")
            Hbox.Enabled = True
            Wbox.Enabled = True
            If LoadFinish Then SaveConfig()
        End If
    End Sub
#End Region

#Region "Controller"

    Private Sub ComboBox22_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox22.SelectedIndexChanged
        ' Controller takes the box text as it stands, and Preset is True for the whole time this
        ' handler writes the key boxes.
        Controller = ComboBox22.Text
        Preset = True
        ' Each named preset writes all thirteen key boxes; a name with no Case, such as Custom,
        ' leaves the boxes as they were.
        Select Case Controller

            Case "Default"
                ComboBox2.Text = "Up Arrow"
                ComboBox3.Text = "Down Arrow"
                ComboBox4.Text = "Right Arrow"
                ComboBox5.Text = "Left Arrow"
                ComboBox7.Text = "Left Alt/Menu"
                ComboBox6.Text = "Left Control"
                ComboBox8.Text = "Space"
                ComboBox9.Text = "2"
                ComboBox11.Text = "5"
                ComboBox20.Text = "Z"
                ComboBox10.Text = "1"
                ComboBox12.Text = "Escape"
                ComboBox26.Text = "Left Shift"
            Case "X-Arcade"
                ComboBox2.Text = "NumPad 8"
                ComboBox3.Text = "NumPad 2"
                ComboBox4.Text = "NumPad 6"
                ComboBox5.Text = "NumPad 4"
                ComboBox7.Text = "Left Alt/Menu"
                ComboBox6.Text = "Left Control"
                ComboBox8.Text = "Space"
                ComboBox9.Text = "2"
                ComboBox11.Text = "5"
                ComboBox20.Text = "Z"
                ComboBox10.Text = "1"
                ComboBox12.Text = "3"
                ComboBox26.Text = "C"
            Case "HotRod Classic"
                ComboBox2.Text = "NumPad 8"
                ComboBox3.Text = "NumPad 2"
                ComboBox4.Text = "NumPad 6"
                ComboBox5.Text = "NumPad 4"
                ComboBox7.Text = "Left Alt/Menu"
                ComboBox6.Text = "Left Control"
                ComboBox8.Text = "Space"
                ComboBox9.Text = "2"
                ComboBox11.Text = "Left Shift"
                ComboBox20.Text = "Q"
                ComboBox10.Text = "1"
                ComboBox12.Text = "3"
                ComboBox26.Text = "W"
            Case "HotRod SE"
                ComboBox2.Text = "NumPad 8"
                ComboBox3.Text = "NumPad 2"
                ComboBox4.Text = "NumPad 6"
                ComboBox5.Text = "NumPad 4"
                ComboBox7.Text = "Left Alt/Menu"
                ComboBox6.Text = "Left Control"
                ComboBox8.Text = "Space"
                ComboBox9.Text = "2"
                ComboBox11.Text = "X"
                ComboBox20.Text = "Z"
                ComboBox10.Text = "1"
                ComboBox12.Text = "3"
                ComboBox26.Text = "Left Shift"
            Case "SlikStik"
                ComboBox2.Text = "Up Arrow"
                ComboBox3.Text = "Down Arrow"
                ComboBox4.Text = "Right Arrow"
                ComboBox5.Text = "Left Arrow"
                ComboBox7.Text = "7"
                ComboBox6.Text = "H"
                ComboBox8.Text = "0"
                ComboBox9.Text = "2"
                ComboBox11.Text = "z"
                ComboBox20.Text = "9"
                ComboBox10.Text = "1"
                ComboBox12.Text = "5"
                ComboBox26.Text = "Left Shift"
        End Select

        ' Only the exact text Custom unlocks the boxes for editing; every other name, including
        ' one with no preset above, locks them.
        If Controller <> "Custom" Then
            DisableCombos()
        Else
            EnableCombos()
        End If

        ' A change to ComboBox22 made while LoadFinish is False still applies the preset and the
        ' lock but writes nothing; Preset is reset only after the save.
        If LoadFinish = True Then SaveConfig()
        Preset = False

    End Sub
    Private Sub ComboBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.GotFocus
        StatusBar1.Text = "Move Wheel Up 1 Marquee"
    End Sub
    Private Sub ComboBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.GotFocus
        StatusBar1.Text = "Move Wheel Down 1 Marquee"
    End Sub
    Private Sub ComboBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.GotFocus
        StatusBar1.Text = "Move Wheel Forward to Next Letter"
    End Sub
    Private Sub ComboBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox5.GotFocus
        StatusBar1.Text = "Move Wheel Back to Previous Letter "
    End Sub
    Private Sub ComboBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.GotFocus
        ' ScrollStep is read each time focus arrives, so the hint shows the current scroll step.
        StatusBar1.Text = "Scroll Wheel Down " + ScrollStep.ToString + " Games"
    End Sub
    Private Sub ComboBox7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox7.GotFocus
        StatusBar1.Text = "Scroll Wheel Up " + ScrollStep.ToString + " Games"
    End Sub
    Private Sub ComboBox8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox8.GotFocus
        StatusBar1.Text = "Adjust Wheel Size"
    End Sub
    Private Sub ComboBox9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox9.GotFocus
        StatusBar1.Text = "Sub-category Listing"
    End Sub
    Private Sub ComboBox10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox10.GotFocus
        StatusBar1.Text = "Play or Sub-category"
    End Sub
    Private Sub ComboBox11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox11.GotFocus
        StatusBar1.Text = "Alternate Artwork"
    End Sub
    Private Sub ComboBox12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox12.GotFocus
        StatusBar1.Text = "Game Over"
    End Sub
    Private Sub ComboBox20_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox20.GotFocus
        StatusBar1.Text = "Add a Favorite Game from within ultrastyle"
    End Sub

#End Region

#Region "Event Sounds"

    ''' <summary>
    ''' Each event sound box stores the string "1" when checked and "0" when not, and saves straight
    ''' away once load is done; because these are Click handlers, only user clicks reach them.
    ''' </summary>
    Private Sub CheckBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.Click
        If CheckBox4.Checked Then
            SoundStartup = "1"
        Else
            SoundStartup = "0"
        End If
        If LoadFinish Then SaveConfig()
    End Sub
    Private Sub CheckBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.Click
        If CheckBox5.Checked Then
            SoundWheelTick = "1"
        Else
            SoundWheelTick = "0"
        End If
        If LoadFinish Then SaveConfig()
    End Sub
    Private Sub CheckBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.Click
        If CheckBox6.Checked Then
            SoundSwitchCubeArt = "1"
        Else
            SoundSwitchCubeArt = "0"
        End If
        If LoadFinish Then SaveConfig()
    End Sub
    Private Sub CheckBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.Click
        If CheckBox7.Checked Then
            SoundJump = "1"
        Else
            SoundJump = "0"
        End If
        If LoadFinish Then SaveConfig()
    End Sub
    Private Sub CheckBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.Click
        If CheckBox8.Checked Then
            SoundRunGame = "1"
        Else
            SoundRunGame = "0"
        End If
        If LoadFinish Then SaveConfig()
    End Sub
    Private Sub CheckBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.Click
        If CheckBox10.Checked Then
            SoundFinish = "1"
        Else
            SoundFinish = "0"
        End If
        If LoadFinish Then SaveConfig()
    End Sub
    Private Sub CheckBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.Click
        If CheckBox12.Checked Then
            SoundAddFavorites = "1"
        Else
            SoundAddFavorites = "0"
        End If
        If LoadFinish Then SaveConfig()
    End Sub



#End Region

#Region "AutoPlay"
    Private Sub CheckBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        ' Ton follows the box as "1" or "0", TextBox15 is usable only while the box is checked,
        ' and the change goes through SaveAutoPlay rather than SaveConfig.
        If CheckBox3.Checked = True Then
            TextBox15.Enabled = True
            Ton = "1"
        Else
            TextBox15.Enabled = False
            Ton = "0"
        End If
        If LoadFinish = True Then SaveAutoPlay()
    End Sub

#End Region

#Region "Settings"

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged
        ' Names map to CubeStyle 1 to 4, so Oblong Cylinder gives 3; text that matches no Case
        ' leaves CubeStyle unchanged, yet SaveConfig still runs after load.
        Select Case ComboBox13.Text
            Case "Standard Cube"
                CubeStyle = 1
            Case "Rounded Cube"
                CubeStyle = 2
            Case "Oblong Cylinder"
                CubeStyle = 3
            Case "Phantom Zone"
                CubeStyle = 4
        End Select
        If LoadFinish Then SaveConfig()
    End Sub
    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox14.SelectedIndexChanged
        ' ACMode is stored as a lower-case word rather than the display text; the -ror or -rol
        ' reminder appears only after load, and SaveConfig then runs for every selection, Upright
        ' included.
        Select Case ComboBox14.Text
            Case "Upright"
                ACMode = "upright"
            Case "Cocktail - Clockwise"
                ACMode = "clockwise"
            Case "Cocktail - CounterClockwise"
                ACMode = "counterclockwise"
        End Select
        If LoadFinish = True Then
            Select Case ComboBox14.Text
                Case "Cocktail - Clockwise"
                    MsgBox("Add -ror to the Command Line Parameters box on the bottom of the Main options tab to rotate all games Clockwise")
                Case "Cocktail - CounterClockwise"
                    MsgBox("Add -rol to the Command Line Parameters box on the bottom of the Main options tab to rotate all games CounterClockwise")
            End Select
            SaveConfig()
        End If
    End Sub
    ''' <summary>
    ''' The clock, info, spin and game display boxes keep the same "1" or "0" string form as the
    ''' sound boxes and save the same way.
    ''' </summary>
    Private Sub CheckBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.Click
        If CheckBox16.Checked Then
            ShowClock = "1"
        Else
            ShowClock = "0"
        End If
        If LoadFinish Then SaveConfig()
    End Sub
    Private Sub CheckBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.Click
        If CheckBox17.Checked Then
            ShowCBinfo = "1"
        Else
            ShowCBinfo = "0"
        End If
        If LoadFinish Then SaveConfig()
    End Sub
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        If CheckBox1.Checked Then
            CubeSpin = "1"
        Else
            CubeSpin = "0"
        End If
        If LoadFinish Then SaveConfig()

    End Sub
    Private Sub ComboBox17_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox17.GotFocus
        StatusBar1.Text = "The notation x/x means visible Upright/Cocktail Marquees"
    End Sub
    Private Sub ComboBox19_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox19.GotFocus
        StatusBar1.Text = "Trackball mode reads mouse up and down movements. Spinner mode reads mouse left and right movements."
    End Sub
    Private Sub CheckBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        If CheckBox2.Checked Then
            ShowGameX = "1"
        Else
            ShowGameX = "0"
        End If
        If LoadFinish Then SaveConfig()
    End Sub
    Private Sub CheckBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.Click
        If CheckBox15.Checked Then
            ' StartUp only records the choice; the value under the Run key in HKEY_LOCAL_MACHINE
            ' is what starts ultrastyle.exe when Windows starts, and opening that key writable
            ' needs rights to write to that hive.
            StartUp = "1"
            Dim key As RegistryKey
            Dim RegistryString As String
            key = Registry.LocalMachine.OpenSubKey("Software\microsoft\windows\currentversion\run", True)
            RegistryString = key.GetValue("ultrastyle")
            ' GetValue returns Nothing when the value is absent, which compares equal to
            ' vbNullString, so an entry is added only when none exists; an existing ultrastyle
            ' entry is kept even if it points at another path.
            If RegistryString = vbNullString Then
                key.SetValue("ultrastyle", Application.StartupPath & "\ultrastyle.exe")
            End If
            key.Close()
        Else
            StartUp = "0"
            Dim key As RegistryKey
            key = Registry.LocalMachine.OpenSubKey("Software\microsoft\windows\currentversion\run", True)
            ' Passing False to DeleteValue means a missing entry raises no error, so unchecking
            ' works whether or not the value was there.
            key.DeleteValue("ultrastyle", False)
            key.Close()
        End If
        If LoadFinish Then SaveConfig()
    End Sub
    Private Sub CheckBox15_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.GotFocus
        StatusBar1.Text = "Check this box to run ultrastyle at startup, uncheck to remove from startup"
    End Sub
    Private Sub TextBox22_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.GotFocus
        ' The 0 to 100 range is only stated to the user here; nothing in this handler checks what
        ' is typed into the box.
        StatusBar1.Text = "Event Sounds all share this volume level, valid range is 0-100"
    End Sub
    Private Sub TextBox23_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox23.GotFocus
        StatusBar1.Text = "MP3 Volume should be below Event Volume so you can still hear the Events, valid range is 0-100"
    End Sub

#End Region

#End Region

End Class
