' Event handlers for the settings form. Each option control writes its value into a form field and
' then, once LoadFinish is True, calls a save routine (SaveConfig, SaveFav, SaveCat, SaveAutoPlay
' or SaveOther), so every change is stored at once. Three tree views list games or categories.
' Their top-level nodes get a leading star and a colour when their state changes, and a label
' shows a running count. A five-step setup wizard on TabPage0 is driven by NEX: Button35 moves it
' forward and Button2 moves it back. The form also writes the cfg\catpath.ini and cfg\sw files
' directly.
Imports Microsoft.VisualBasic
Imports System
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.IO
Imports System.ComponentModel
Imports System.Diagnostics

Partial Public Class ultraconfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these controls; a control
    ''' declared without it could not appear in a Handles list.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TreeView2 As System.Windows.Forms.TreeView
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TreeView3 As System.Windows.Forms.TreeView
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Form-wide state set by the handlers below. The option flags (AllowRemFav, AllowAddFav,
    ''' Clones, Rotate, Other) hold the strings "1" or "0", not Booleans. Ac, CNum and Fnum are the
    ''' running counts shown by the three tree-view labels. NEX is the wizard step that Button35
    ''' will show next.
    ''' </summary>
    Dim StartMeUp As String
    Dim Ac As Integer
    Dim AllowRemFav As String
    Dim Clones As String
    Dim Rotate As String
    Dim ScrollStep As Integer
    Dim AllowAddFav As String
    Dim CNum As Integer
    Dim Fnum As Integer
    Dim Other As String
    Dim NEX As Integer
    ''' <summary>
    ''' While False, every handler in this file skips its save call. Filling controls during load
    ''' therefore does not write half-loaded values back. Counters and node styling still change,
    ''' except in TreeView2, whose handler is gated entirely.
    ''' </summary>
    Dim LoadFinish As Boolean
    ''' <summary>
    ''' Read only by the shared key-combo handler; while True, it holds back the save for those
    ''' thirteen combos.
    ''' </summary>
    Dim Preset As Boolean


    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click

        ' The filter limits the dialog to .ini files. The same OpenFileDialog1 instance is reused,
        ' so the filter is set again on every click.
        OpenFileDialog1.Filter = "Configuration Settings (*.ini)|*.ini"

        If Me.OpenFileDialog1.ShowDialog = DialogResult.OK Then
            Me.TextBox20.Text = OpenFileDialog1.FileName
            ' The chosen path is stored as a single line in cfg\catpath.ini. FileMode.Create
            ' truncates any earlier content, so the file only ever holds the latest choice. The
            ' cfg folder must already exist, or the FileStream constructor throws.
            Dim FilePath As String = Application.StartupPath & "\cfg\catpath.ini"
            Dim fs As FileStream = New FileStream(FilePath, FileMode.Create, FileAccess.Write, FileShare.ReadWrite)
            Dim sw As StreamWriter = New StreamWriter(fs)
            sw.WriteLine(Me.TextBox20.Text)
            ' Flush before Close pushes the buffered line into fs. The writer is closed before the
            ' stream it wraps.
            sw.Flush()
            sw.Close()
            fs.Close()
        End If
    End Sub

    ''' <summary>
    ''' The five start-mode radio buttons share one pattern: set StartMeUp to a fixed label, disable
    ''' ComboBox16, then save if loading is done. The save runs even when the click left the button
    ''' unchecked.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        If Me.RadioButton1.Checked = True Then
            Me.ComboBox16.Enabled = False
            StartMeUp = "All Games"
        End If
        If LoadFinish = True Then
            SaveConfig()
        End If
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        If Me.RadioButton2.Checked = True Then
            Me.ComboBox16.Enabled = False
            StartMeUp = "Favorites"
        End If
        If LoadFinish = True Then
            SaveConfig()
        End If
    End Sub

    Private Sub RadioButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        If Me.RadioButton3.Checked = True Then
            Me.ComboBox16.Enabled = False
            StartMeUp = "Filter Wheel"
        End If
        If LoadFinish = True Then
            SaveConfig()
        End If
    End Sub

    ''' <summary>
    ''' Unlike its siblings, this handler leaves StartMeUp as it is and only enables ComboBox16.
    ''' StartMeUp then takes the combo's text when ComboBox16_SelectedIndexChanged fires on a
    ''' selection change.
    ''' </summary>
    Private Sub RadioButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        If Me.RadioButton4.Checked = True Then
            Me.ComboBox16.Enabled = True
        End If
        If LoadFinish = True Then
            SaveConfig()
        End If
    End Sub

    Private Sub RadioButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        If Me.RadioButton5.Checked = True Then
            Me.ComboBox16.Enabled = False
            StartMeUp = "Last Game"
        End If
        If LoadFinish = True Then
            SaveConfig()
        End If
    End Sub

    ''' <summary>
    ''' Checked maps to "1" and unchecked to "0". Click fires after the Checked state has already
    ''' toggled, so the value read here is the new state.
    ''' </summary>
    Private Sub CheckBox11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox11.Click
        If CheckBox11.Checked = True Then
            Clones = "1"
        Else
            Clones = "0"
        End If
        If LoadFinish = True Then
            SaveConfig()
        End If
    End Sub

    ''' <summary>
    ''' Shows a hint while the box has focus. No LostFocus handler for this box is shown here, so
    ''' the text stays until another handler replaces it.
    ''' </summary>
    Private Sub CheckBox11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox11.GotFocus
        StatusBar1.Text = "Check this box to show clone games in ultrastyle, uncheck it to show only the original ROMs"
    End Sub

    Private Sub CheckBox13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox13.Click
        If CheckBox13.Checked = True Then
            AllowAddFav = "1"
        Else
            AllowAddFav = "0"
        End If
        If LoadFinish = True Then
            SaveConfig()
        End If
    End Sub

    Private Sub CheckBox19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox19.Click
        If CheckBox19.Checked = True Then
            AllowRemFav = "1"
        Else
            AllowRemFav = "0"
        End If
        If LoadFinish = True Then
            SaveConfig()
        End If
    End Sub

    Private Sub CheckBox14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox14.Click
        If CheckBox14.Checked = True Then
            Other = "1"
        Else
            Other = "0"
        End If
        If LoadFinish = True Then
            SaveConfig()
        End If
    End Sub

    ''' <summary>
    ''' Besides setting Rotate, this ties TrackBar1's Enabled state to the box. The slider can then
    ''' only be moved while rotation is on.
    ''' </summary>
    Private Sub CheckBox9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox9.Click
        If CheckBox9.Checked = True Then
            TrackBar1.Enabled = True
            Rotate = "1"
        Else
            TrackBar1.Enabled = False
            Rotate = "0"
        End If
        If LoadFinish = True Then
            SaveConfig()
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, ComboBox4.SelectedIndexChanged, ComboBox5.SelectedIndexChanged, ComboBox6.SelectedIndexChanged, ComboBox7.SelectedIndexChanged, ComboBox8.SelectedIndexChanged, ComboBox9.SelectedIndexChanged, ComboBox10.SelectedIndexChanged, ComboBox11.SelectedIndexChanged, ComboBox12.SelectedIndexChanged, ComboBox20.SelectedIndexChanged, ComboBox26.SelectedIndexChanged
        ' All thirteen key combos also wait for Preset to be False, so they can be set in a batch
        ' without one save per change. The combos in ConfigChanged save on every change once
        ' loading has finished.
        If LoadFinish = True And Preset = False Then
            SaveConfig()
        End If
    End Sub

    ''' <summary>
    ''' The combo's visible text becomes StartMeUp as is. Any entry chosen here therefore overrides
    ''' the fixed labels set by the radio buttons.
    ''' </summary>
    Private Sub ComboBox16_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged
        StartMeUp = ComboBox16.Text
        If LoadFinish = True Then
            SaveConfig()
        End If
    End Sub
    ''' <summary>
    ''' One handler for many controls: any click, selection change or keystroke in them rewrites the
    ''' config. Typing a word of n characters into one of the text boxes calls SaveConfig n times.
    ''' </summary>
    Private Sub ConfigChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.Click, ComboBox23.SelectedIndexChanged, ComboBox19.SelectedIndexChanged, TextBox7.TextChanged, ComboBox21.SelectedIndexChanged, ComboBox18.SelectedIndexChanged, ComboBox17.SelectedIndexChanged, ComboBox15.SelectedIndexChanged, ComboBox25.SelectedIndexChanged, ComboBox1.SelectedIndexChanged, TextBox8.TextChanged, TextBox23.TextChanged, TextBox22.TextChanged, TextBox13.TextChanged, TextBox14.TextChanged, Wbox.TextChanged, Hbox.TextChanged, TextBox1.TextChanged, TextBox4.TextChanged, TextBox3.TextChanged, TextBox9.TextChanged, TextBox16.TextChanged, TextBox17.TextChanged, TextBox18.TextChanged, TextBox19.TextChanged, TextBox21.TextChanged, TextBox25.TextChanged, TextBox26.TextChanged
        If LoadFinish = True Then
            SaveConfig()
        End If
    End Sub

    ''' <summary>
    ''' This box is saved with the autoplay game list through SaveAutoPlay, not with the main
    ''' config.
    ''' </summary>
    Private Sub AutoPlayTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        ' Typing here saves the whole autoplay list on every keystroke, the same as checking a
        ' node in TreeView3.
        If LoadFinish = True Then
            SaveAutoPlay()
        End If
    End Sub

    ''' <summary>
    ''' Appends 100 key names in a fixed order, so a name's position doubles as its index. For
    ''' example, "ESCAPE" is index 0, "Backspace" is 13 and "Right Windows Key" is 99. Items are
    ''' added without clearing, so a second call on the same combo doubles the list. The labels "-",
    ''' "." and "/" each appear twice, so a text lookup such as Items.IndexOf finds only the first
    ''' one, and only the index tells the two apart.
    ''' </summary>
    Private Sub FillComboBox(ByRef cmb As ComboBox)
        With cmb
            .Items.Add("ESCAPE")
            .Items.Add("1")
            .Items.Add("2")
            .Items.Add("3")
            .Items.Add("4")
            .Items.Add("5")
            .Items.Add("6")
            .Items.Add("7")
            .Items.Add("8")
            .Items.Add("9")
            .Items.Add("0")
            .Items.Add("-")
            .Items.Add("=")
            .Items.Add("Backspace")
            .Items.Add("TAB")
            .Items.Add("Q")
            .Items.Add("W")
            .Items.Add("E")
            .Items.Add("R")
            .Items.Add("T")
            .Items.Add("Y")
            .Items.Add("U")
            .Items.Add("I")
            .Items.Add("O")
            .Items.Add("P")
            .Items.Add("[")
            .Items.Add("]")
            .Items.Add("Return/Enter")
            .Items.Add("Left Control")
            .Items.Add("A")
            .Items.Add("S")
            .Items.Add("D")
            .Items.Add("F")
            .Items.Add("G")
            .Items.Add("H")
            .Items.Add("J")
            .Items.Add("K")
            .Items.Add("L")
            .Items.Add(";")
            .Items.Add("'")
            .Items.Add("`")
            .Items.Add("Left Shift")
            .Items.Add("\")
            .Items.Add("Z")
            .Items.Add("X")
            .Items.Add("C")
            .Items.Add("V")
            .Items.Add("B")
            .Items.Add("N")
            .Items.Add("M")
            .Items.Add(",")
            .Items.Add(".")
            .Items.Add("/")
            .Items.Add("Right Shift")
            .Items.Add("*")
            .Items.Add("Left Alt/Menu")
            .Items.Add("Space")
            .Items.Add("F1")
            .Items.Add("F2")
            .Items.Add("F3")
            .Items.Add("F4")
            .Items.Add("F5")
            .Items.Add("F6")
            .Items.Add("F7")
            .Items.Add("F8")
            .Items.Add("F9")
            .Items.Add("F10")
            .Items.Add("NumLock")
            .Items.Add("Scroll Lock")
            .Items.Add("NumPad 7")
            .Items.Add("NumPad 8")
            .Items.Add("NumPad 9")
            ' Second "-" entry; it sits at index 72, while the first one sits at index 11.
            .Items.Add("-")
            .Items.Add("NumPad 4")
            .Items.Add("NumPad 5")
            .Items.Add("NumPad 6")
            .Items.Add("+")
            .Items.Add("NumPad 1")
            .Items.Add("NumPad 2")
            .Items.Add("NumPad 3")
            .Items.Add("NumPad 0")
            ' Second "." entry, at index 82; the first one is at index 51.
            .Items.Add(".")
            .Items.Add("F11")
            .Items.Add("F12")
            .Items.Add("Enter Keypad")
            .Items.Add("Right Control")
            ' Second "/" entry, at index 86; the first one is at index 52.
            .Items.Add("/")
            .Items.Add("Right(Alt / Menu")
            .Items.Add("Home")
            .Items.Add("Up Arrow")
            .Items.Add("Page Up")
            .Items.Add("Left Arrow")
            .Items.Add("Right Arrow")
            .Items.Add("End")
            .Items.Add("Down Arrow")
            .Items.Add("Next")
            .Items.Add("Insert")
            .Items.Add("Delete")
            .Items.Add("Left Windows Key")
            .Items.Add("Right Windows Key")
        End With
    End Sub


#Region "Favorites"

    Private Sub TreeView1_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCheck
        ' Selecting e.Node first makes the rest of the handler work on the node whose check
        ' changed, not on whichever node was selected before.
        TreeView1.SelectedNode = e.Node
        ' Only top-level nodes are tracked. Checking a child node changes neither text, colour nor
        ' count, but the label below is still refreshed.
        If TreeView1.SelectedNode.Parent Is Nothing Then
            If TreeView1.SelectedNode.Checked Then
                ' Checking adds a "*" prefix and turns the node and four children blue. Each
                ' top-level node must have at least four child nodes, or Nodes(3) throws
                ' ArgumentOutOfRangeException.
                TreeView1.SelectedNode.Text = "*" & TreeView1.SelectedNode.Text
                TreeView1.SelectedNode.ForeColor = Color.Blue
                TreeView1.SelectedNode.Nodes(0).ForeColor = Color.Blue
                TreeView1.SelectedNode.Nodes(1).ForeColor = Color.Blue
                TreeView1.SelectedNode.Nodes(2).ForeColor = Color.Blue
                TreeView1.SelectedNode.Nodes(3).ForeColor = Color.Blue
                ' Worked case: Fnum 3, and node "abc" is checked. It becomes "*abc", Fnum becomes
                ' 4, and the label reads "4 games available in favorites".
                Fnum = Fnum + 1
            Else
                ' Substring(1) drops the first character on the assumption that it is the star
                ' added on check. A node that starts unchecked and was never starred would lose a
                ' real letter instead.
                TreeView1.SelectedNode.Text = TreeView1.SelectedNode.Text.Substring(1)
                TreeView1.SelectedNode.ForeColor = Color.Black
                TreeView1.SelectedNode.Nodes(0).ForeColor = Color.Black
                TreeView1.SelectedNode.Nodes(1).ForeColor = Color.Black
                TreeView1.SelectedNode.Nodes(2).ForeColor = Color.Black
                TreeView1.SelectedNode.Nodes(3).ForeColor = Color.Black
                Fnum = Fnum - 1
            End If

            If LoadFinish = True Then
                ' Runs once per checked or unchecked node. A bulk check of 200 nodes through
                ' Button15 calls SaveFav 200 times.
                SaveFav()
            End If

        End If
        Label35.Text = Fnum.ToString & " games available in favorites"
    End Sub

    Private Sub TreeView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseDown
        ' Clicking a node's check box does not select the node, so the node under the cursor is
        ' selected here. AfterCheck selects e.Node itself, since Mono raises it before MouseDown.
        TreeView1.SelectedNode = TreeView1.GetNodeAt(TreeView1.PointToClient(Cursor.Position))
    End Sub

    Private Sub TreeView1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView1.GotFocus
        StatusBar1.Text = "Clicking the + next to a rom name will give you 'clone of' information and the roms real name"
    End Sub

    Private Sub TreeView1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView1.LostFocus
        StatusBar1.Text = ""
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        TreeView1.ExpandAll()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        TreeView1.CollapseAll()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Setting Checked raises TreeView1_AfterCheck for each node, which does the starring,
        ' counting and saving. This loop only flips the boxes.
        Dim x As TreeNode
        ' Only nodes not yet in the target state are changed, so each star and counter step is
        ' applied once.
        For Each x In Me.TreeView1.Nodes
            TreeView1.SelectedNode = x
            If x.Checked = False Then
                x.Checked = True
            End If
        Next
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim x As TreeNode
        ' Same rule as Button15_Click: change only nodes still checked.
        For Each x In Me.TreeView1.Nodes
            ' Selecting x before flipping it matches what the AfterCheck handler does itself with
            ' e.Node.
            TreeView1.SelectedNode = x
            If x.Checked = True Then
                x.Checked = False
            End If
        Next
    End Sub
#End Region

#Region "Categories"

    ''' <summary>
    ''' Works the other way round from the favourites tree: unchecking a category stars it in red
    ''' and lowers CNum, and checking restores it. The whole block is gated by LoadFinish, so checks
    ''' set while loading change neither text nor count.
    ''' </summary>
    Private Sub TreeView2_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView2.AfterCheck
        TreeView2.SelectedNode = e.Node
        If LoadFinish = True Then
            If TreeView2.SelectedNode.Parent Is Nothing Then
                If TreeView2.SelectedNode.Checked = False Then
                    TreeView2.SelectedNode.Text = "*" & TreeView2.SelectedNode.Text
                    TreeView2.SelectedNode.ForeColor = Color.Red
                    ' Each top-level category node needs at least two children for Nodes(1) to
                    ' exist.
                    TreeView2.SelectedNode.Nodes(0).ForeColor = Color.Red
                    TreeView2.SelectedNode.Nodes(1).ForeColor = Color.Red
                    ' Worked case: CNum 10, and category "Shooter" is unchecked. It becomes
                    ' "*Shooter" in red, CNum becomes 9, and the label reads "9 categories
                    ' available".
                    CNum = CNum - 1
                Else
                    TreeView2.SelectedNode.Text = TreeView2.SelectedNode.Text.Substring(1)
                    TreeView2.SelectedNode.ForeColor = Color.Black
                    TreeView2.SelectedNode.Nodes(0).ForeColor = Color.Black
                    TreeView2.SelectedNode.Nodes(1).ForeColor = Color.Black
                    CNum = CNum + 1
                End If
                ' This inner test can only be True here, because the outer block already requires
                ' LoadFinish.
                If LoadFinish = True Then
                    SaveCat()
                End If
            End If
        End If
        Label41.Text = CNum.ToString & " categories available in ultrastyle"
    End Sub

    Private Sub TreeView2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView2.MouseDown
        TreeView2.SelectedNode = TreeView2.GetNodeAt(TreeView2.PointToClient(Cursor.Position))
    End Sub

    Private Sub TreeView2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView2.GotFocus
        StatusBar1.Text = "Double-Click a Category to display how many games you have in it, and how many of those are not clones."
    End Sub

    Private Sub TreeView2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView2.LostFocus
        StatusBar1.Text = ""
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' The bulk buttons do nothing while TreeView2 is disabled, so its nodes cannot be changed
        ' from here then.
        If TreeView2.Enabled = True Then
            Dim x As TreeNode
            For Each x In Me.TreeView2.Nodes
                TreeView2.SelectedNode = x
                If x.Checked = False Then
                    x.Checked = True
                End If
            Next
        End If
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        If TreeView2.Enabled = True Then
            Dim x As TreeNode
            For Each x In Me.TreeView2.Nodes
                TreeView2.SelectedNode = x
                If x.Checked = True Then
                    x.Checked = False
                End If
            Next
            ' The warning is shown after every run of this button, even when nothing was checked
            ' before it.
            MsgBox("You have removed ALL Categories!" & vbCrLf & "You have to have at least 1 category" & vbCrLf & "enabled")
        End If
    End Sub

#End Region

#Region "AutoPlay"

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        TreeView3.ExpandAll()
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        TreeView3.CollapseAll()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim x As TreeNode
        ' Same pattern as the favourites buttons: flipping Checked lets TreeView3_AfterCheck do
        ' the styling, counting and SaveAutoPlay call per node.
        For Each x In Me.TreeView3.Nodes
            TreeView3.SelectedNode = x
            If x.Checked = False Then
                x.Checked = True
            End If
        Next
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim x As TreeNode
        For Each x In Me.TreeView3.Nodes
            TreeView3.SelectedNode = x
            If x.Checked = True Then
                x.Checked = False
            End If
        Next
    End Sub

    Private Sub TreeView3_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView3.AfterCheck
        TreeView3.SelectedNode = e.Node
        ' Same scheme as TreeView1, but green, using two child nodes and counting in Ac. Checking
        ' adds the star and one to Ac; unchecking strips the first character and takes one away.
        If TreeView3.SelectedNode.Parent Is Nothing Then
            If TreeView3.SelectedNode.Checked Then
                TreeView3.SelectedNode.Text = "*" & TreeView3.SelectedNode.Text
                TreeView3.SelectedNode.ForeColor = Color.Green
                TreeView3.SelectedNode.Nodes(0).ForeColor = Color.Green
                TreeView3.SelectedNode.Nodes(1).ForeColor = Color.Green
                Ac = Ac + 1
            Else
                TreeView3.SelectedNode.Text = TreeView3.SelectedNode.Text.Substring(1)
                TreeView3.SelectedNode.ForeColor = Color.Black
                TreeView3.SelectedNode.Nodes(0).ForeColor = Color.Black
                TreeView3.SelectedNode.Nodes(1).ForeColor = Color.Black
                Ac = Ac - 1
            End If
            If LoadFinish = True Then
                SaveAutoPlay()
            End If
        End If
        ' Refreshed after every check event, including on child nodes, which leave Ac unchanged.
        Label51.Text = Ac.ToString & " games available for AutoPlay"
    End Sub

    Private Sub TreeView3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView3.MouseDown
        ' Keeps the selection in step with the node under the cursor at mouse-down, as for the
        ' other two trees.
        TreeView3.SelectedNode = TreeView3.GetNodeAt(TreeView3.PointToClient(Cursor.Position))
    End Sub

    Private Sub TreeView3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView3.GotFocus
        StatusBar1.Text = "Clicking the + next to a rom name will give you 'clone of' information and the roms real name"
    End Sub

#End Region

    ''' <summary>
    ''' This box is saved through SaveOther, not SaveConfig.
    ''' </summary>
    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        If LoadFinish = True Then
            SaveOther()
        End If
    End Sub

    ''' <summary>
    ''' These hover hints describe lines A to E of an entry made up of five lines: a divider line, a
    ''' display name, an image base name, a folder path and a command line.
    ''' </summary>
    Private Sub Label57_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label57.MouseHover
        StatusBar1.Text = "Line B: This name appears below the screenshot cube and on the marquee if you have no pic for the marquee"
    End Sub

    Private Sub Label58_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label58.MouseHover
        StatusBar1.Text = "Line C: This is the filename that ultrastyle looks to for a screenshot and marquee file and adds a .jpg to the end"
    End Sub

    Private Sub Label60_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label60.MouseHover
        StatusBar1.Text = "Line E: The EXE itself plus any command line switches"
    End Sub

    Private Sub Label61_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label61.MouseHover
        StatusBar1.Text = "Line A: Any text in this line is ignored, it's to help divide the EXEs"
    End Sub

    Private Sub Label39_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.MouseHover
        StatusBar1.Text = "Line D: This is the full path to the EXE your trying to run. Do not include the EXE itself."
    End Sub

    ''' <summary>
    ''' Process.Start with a web address hands it to the shell, which opens it in the default
    ''' browser.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://ultrastyle-forum.example")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("www.ultrastyle-home.example")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start("www.mame.net")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        System.Diagnostics.Process.Start("www.classicgaming.com/mame32qa/")
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        System.Diagnostics.Process.Start("www.mameworld.net/catlist")
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        System.Diagnostics.Process.Start("http://nplayers.arcadebelgium.be")
    End Sub

    ''' <summary>
    ''' The wizard's visibility is tied to the file cfg\sw. Checking the box deletes the file so the
    ''' wizard returns on the next run; unchecking removes the wizard tab now and creates the file.
    ''' </summary>
    Private Sub CheckBox21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox21.Click
        If CheckBox21.Checked = True Then
            MsgBox("The Setup Wizard will appear the next time you run ultraconfig.", MsgBoxStyle.Information, "Setup Wizard")
            If File.Exists(Application.StartupPath & "\cfg\sw") = True Then
                File.Delete(Application.StartupPath & "\cfg\sw")
            End If
        Else
            Me.TabControl1.TabPages.Remove(TabPage0)
            Dim FilePath As String = Application.StartupPath & "\cfg\sw"
            ' An empty file is created and closed at once; only its presence is used.
            Dim fs As FileStream = New FileStream(FilePath, FileMode.Create, FileAccess.Write, FileShare.ReadWrite)
            fs.Close()
        End If

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        MsgBox("I CANNOT accept Credit Card Donations. Thank You.")
        ' Opens a payment page in the default browser after the notice above.
        System.Diagnostics.Process.Start("https://www.paypal.com/xclick/business=donations%40ultrastyle-home%2eexample&item_name=ultrastyle%20Front%2dend&no_shipping=0&no_note=1&tax=0&currency_code=USD")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("www.ultrastyle-home.example")
    End Sub

    ''' <summary>
    ''' Step machine for the wizard. NEX names the step to show on this click. After the Select, NEX
    ''' moves on by one and wraps from 5 back to 1, so clicks cycle through 1, 2, 3, 4, 5, 1. Any
    ''' value outside 1 to 5, such as the default 0, matches no case, and only the counter moves (0
    ''' becomes 1).
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Select Case NEX
            Case 1
                ' The box is only visible on step 5, so on the click after Finish it decides
                ' whether the wizard is dismissed. It removes the tab and writes cfg\sw itself
                ' because setting CheckBox21.Checked in code does not raise that box's Click
                ' handler.
                If CheckBox20.Checked = True Then
                    Me.TabControl1.TabPages.Remove(TabPage0)
                    CheckBox21.Checked = False
                    Dim FilePath As String = Application.StartupPath & "\cfg\sw"
                    Dim fs As FileStream = New FileStream(FilePath, FileMode.Create, FileAccess.Write, FileShare.ReadWrite)
                    fs.Close()
                    MsgBox("You can bring the Setup Wizard back using the Help Tab.", MsgBoxStyle.Information, "Setup Wizard")
                End If
                Me.GroupBox23.Visible = True
                ' The button still reads "Finish" only when arriving here from step 5. In that
                ' case the progress bar and Label13 are reset for a fresh run.
                If Me.Button35.Text = "Finish" Then
                    Me.ProgressBar1.Value = 0
                    Me.Label13.Text = ""
                End If
                Me.Button2.Visible = False


                Me.GroupBox30.Visible = False
                Me.GroupBox31.Visible = False
                Me.Button35.Text = "Next  >"
                Me.CheckBox20.Visible = False
                Me.Label8.Text = "Welcome to the Setup Wizard"
                Me.Label65.Text = "This Wizard will guide you though the required steps to create the support files for ultrastyle. There are 4 main steps. The first step uses the MAME executable to generate files that give information on all of your ROMs. Step two will use the files from the first step to create the main support files for ultrastyle. Step three is optional. The last step is to set your personal preferences using the rest of the tabs. Choose 'New Setup' if this is the first time your setting up ultrastyle. Choose 'Added ROMs' if you have added new ROMs. Choose 'New version of MAME' if you have installed and configured a new version of MAME/M32."
            Case 2
                Me.Label8.Text = "Step 1.   MAME/M³² generated files"
                Me.Label65.Text = "Go to the 'Config' tab and make sure the MAME Paths as well as the MAME Exe Name are all correct. When you have finished that, come back to this tab and click on the 'Create' button in the LI.txt box. When the file creation completes, 'Create' Sets.txt. Users with the combination of 9x/ME and MAME32 will have a bit different experience."
                Me.Button2.Visible = True

                Me.GroupBox30.Visible = True
                Me.GroupBox31.Visible = True
                Me.GroupBox32.Visible = False
                Me.GroupBox23.Visible = False
                ' Picking RadioButton7 deletes four generated files. RadioButton8 deletes those
                ' four plus li.txt and mini-LI.txt. Each deletion is guarded by File.Exists, so a
                ' missing file is skipped.
                If Me.RadioButton7.Checked = True Then
                    If File.Exists(Application.StartupPath & "\cfg\sets.txt") = True Then
                        File.Delete(Application.StartupPath & "\cfg\sets.txt")
                    End If
                    If File.Exists(Application.StartupPath & "\cfg\myrominfo.txt") Then
                        File.Delete(Application.StartupPath & "\cfg\myrominfo.txt")
                    End If
                    If File.Exists(Application.StartupPath & "\cfg\catlist.txt") Then
                        File.Delete(Application.StartupPath & "\cfg\catlist.txt")
                    End If
                    If File.Exists(Application.StartupPath & "\cfg\category.txt") Then
                        File.Delete(Application.StartupPath & "\cfg\category.txt")
                    End If
                    ' Clearing the choice stops a later return to step 2 through Back or Next from
                    ' deleting the files again.
                    RadioButton7.Checked = False
                    ' Only the RadioButton7 path hides GroupBox30 again after it was shown above.
                    Me.GroupBox30.Visible = False
                End If
                If Me.RadioButton8.Checked = True Then
                    If File.Exists(Application.StartupPath & "\cfg\sets.txt") = True Then
                        File.Delete(Application.StartupPath & "\cfg\sets.txt")
                    End If
                    If File.Exists(Application.StartupPath & "\cfg\myrominfo.txt") Then
                        File.Delete(Application.StartupPath & "\cfg\myrominfo.txt")
                    End If
                    If File.Exists(Application.StartupPath & "\cfg\catlist.txt") Then
                        File.Delete(Application.StartupPath & "\cfg\catlist.txt")
                    End If
                    If File.Exists(Application.StartupPath & "\cfg\category.txt") Then
                        File.Delete(Application.StartupPath & "\cfg\category.txt")
                    End If
                    If File.Exists(Application.StartupPath & "\cfg\li.txt") Then
                        File.Delete(Application.StartupPath & "\cfg\li.txt")
                    End If
                    If File.Exists(Application.StartupPath & "\cfg\mini-LI.txt") Then
                        File.Delete(Application.StartupPath & "\cfg\mini-LI.txt")
                    End If
                    RadioButton8.Checked = False
                End If
            Case 3
                Me.Label8.Text = "Step 2.   MyRomInfo"
                Me.Label65.Text = "Now that we have the needed files from MAME/M³², we have to get the info for your ROMs out of them. You can run MyRomInfo from the button below."
                Me.GroupBox32.Visible = True
                Me.GroupBox30.Visible = False
                Me.GroupBox31.Visible = False
                Me.GroupBox34.Visible = False
                Me.GroupBox33.Visible = False

                Me.GroupBox7.Visible = False
            Case 4
                Me.Label8.Text = "Step 3.   CatConfig"
                Me.Label65.Text = "This step is optional. If you want to have additional filters, you have to download the catlist.ini or genrev.ini file from the catlist link below. Please make sure to download the catlist or genrev file that is the same as the version of MAME that you are using. Once you have unzipped the file, click the '...' Button below and browse to the path to your catlist.ini or genrev.ini file. When you have finished that, click on the 'Run CatConfig' button below."
                Me.GroupBox32.Visible = False
                Me.GroupBox33.Visible = True
                Me.GroupBox34.Visible = True
                Me.CheckBox20.Visible = False
                Me.GroupBox7.Visible = True
                Me.Button35.Text = "Next  >"
            Case 5
                Me.Label8.Text = "Step 4.   Set your Preferences"
                Me.GroupBox33.Visible = False
                Me.GroupBox34.Visible = False
                Me.GroupBox7.Visible = False
                Me.Label65.Text = "All of the support files have been created. You can now look though the other tabs to set personal preferences as to the look and feel of ultrastyle."
                Me.Button35.Text = "Finish"
                Me.CheckBox20.Visible = True
        End Select
        ' NEX now points past the step just shown. Step 5 is followed by 1, which brings back the
        ' welcome page.
        If NEX = 5 Then
            NEX = 1
        Else
            NEX = NEX + 1
        End If
    End Sub

    ''' <summary>
    ''' NEX is one past the step on screen, so subtracting 2 and redrawing shows the previous step.
    ''' For example, with step 3 shown, NEX is 4; it becomes 2, Button35_Click shows step 2 and
    ''' leaves NEX at 3. With step 5 shown, NEX has wrapped to 1, so it is first set to 6 and then
    ''' becomes 4.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        If NEX = 1 Then
            NEX = 6
        End If
        ' With step 1 shown, NEX is 2 and becomes 0. No case matches, so the page stays the same
        ' and NEX returns to 1.
        NEX = NEX - 2
        ' The handler is called directly to redraw the target step. The sender argument is never
        ' read by it.
        Button35_Click(0, System.EventArgs.Empty)

    End Sub
End Class
