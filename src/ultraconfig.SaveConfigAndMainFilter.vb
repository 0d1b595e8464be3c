' Saves the configuration form's settings and maintains the game list that the front end will use.
' SaveConfig backs up config.ini and rewrites it as one unkeyed value per line, taken from
' controls and fields. The radio-button, trackbar and category-tree handlers call SaveConfig or
' SaveCat once LoadFinish is set. The tvMainList buttons uncheck games by name pattern, by clone
' status or by controller, or check or uncheck them all. Each check change runs Count, which
' updates the total and, unless Wait is set, rewrites mylist.txt through savetree. Every bulk
' handler except the name filter sets Wait around its loop and calls Count once at the end, so the
' file is written once.
Imports System.IO.StreamWriter
Imports system.io
Imports system.random
Imports System.runtime
Imports Microsoft.VisualBasic
Imports System.Collections
Imports system.text
Imports System.text.RegularExpressions


Partial Public Class ultraconfig
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' ResW and ResH keep the last width and height, which are written unchanged while Wbox or Hbox
    ''' is disabled.
    ''' </summary>
    Dim ResW As String
    Dim ResH As String
    Dim ACMode As String
    ''' <summary>
    ''' MMode, MStyle and Zoom hold numbers that SaveConfig derives from combo texts: 1 or 2 for
    ''' MMode, and 1 to 3 for MStyle and Zoom.
    ''' </summary>
    Dim MMode As Integer
    Dim MStyle As Integer
    Dim Zoom As Integer
    Dim CubeSpin As String
    Dim speed As Integer
    Dim ShowGameX As String
    Dim CubeStyle As Integer
    Dim SoundStartup, SoundWheelTick, SoundSwitchCubeArt, SoundJump, SoundRunGame, SoundFinish, SoundAddFavorites As String
    Dim StartUp As String
    Dim ShowClock As String
    Dim ShowCBinfo As String
    Dim MButtons As String
    ''' <summary>
    ''' MBC and DIR are set by the radio-button handlers below and written to config.ini by
    ''' SaveConfig.
    ''' </summary>
    Dim MBC As String
    Dim DIR As String
    Dim MamePath, MameExe, MarqueePath, SnapPath, TitlePath, FlyerPath, CabPath, CPanelPath, VidPath, MP3Path As String
    Dim ChooseFont, Fontsize, FontR, FontG, FontB, MR, MG, MB, CLP, AOT, ShutDown As String
    Dim CubeSize, SkinFolder, PackFolder, EventVol, MP3Vol, CatPath, Ton, Time, Star, readnum As String
    Dim tgnum, TCNum, readcnum As Integer
#Region " Windows Form Designer generated code "

    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents Hbox As System.Windows.Forms.TextBox
    Friend WithEvents Wbox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton

#End Region

    ''' <summary>
    ''' Copies config.ini to config.bak before FileMode.Create truncates it, so config.ini must
    ''' already exist for FileCopy to succeed. Combo texts that match no Case leave Zoom, MStyle,
    ''' MMode or MButtons at their previous values.
    ''' </summary>
    Sub SaveConfig()
        'this function saves the config to file
        FileCopy(Application.StartupPath & "\cfg\config.ini", Application.StartupPath & "\cfg\config.bak")
        Dim fName As String
        Dim fs As FileStream
        Dim Writer As StreamWriter
        If Wbox.Enabled Then
            ResW = Wbox.Text
        End If
        If Hbox.Enabled Then
            ResH = Hbox.Text
        End If
        ' StartMeUp takes ComboBox16's text only when RadioButton4 is checked; otherwise its
        ' current value is written.
        If RadioButton4.Checked = True Then StartMeUp = ComboBox16.Text
        Select Case ComboBox17.Text
            Case "Small - 17/19 Marquees"
                Zoom = 1
            Case "Medium - 13/15 Marquees"
                Zoom = 2
            Case "Large - 11/13 Marquees"
                Zoom = 3
        End Select
        Select Case ComboBox18.Text
            Case "Rounded"
                MStyle = 1
            Case "Rounded Outline"
                MStyle = 2
            Case "Plank"
                MStyle = 3
        End Select
        Select Case ComboBox19.Text
            Case "Trackball: Up & Down"
                MMode = 1
            Case "Spinner: Left & Right"
                MMode = 2
        End Select
        ' CheckBox18 selects the variant with a trailing i: "Up/Down a Letter" gives updni when
        ' checked and updn when not.
        If CheckBox18.Checked = True Then
            Select Case ComboBox23.Text
                Case "Up/Down X# of Games"
                    MButtons = "xnumgi"
                Case "Up/Down a Letter"
                    MButtons = "updni"
            End Select
        Else
            Select Case ComboBox23.Text
                Case "Up/Down X# of Games"
                    MButtons = "xnumg"
                Case "Up/Down a Letter"
                    MButtons = "updn"
            End Select
        End If

        ' config.ini holds no keys, so each value is known only by its line. Adding, removing or
        ' reordering a WriteLine shifts every value after it.
        fName = Application.StartupPath & "\cfg\config.ini"
        fs = New FileStream(fName, FileMode.Create, FileAccess.Write, FileShare.ReadWrite)
        Writer = New StreamWriter(fs)

        Writer.WriteLine(ResW)
        Writer.WriteLine(ResH)
        Writer.WriteLine(TextBox1.Text)
        Writer.WriteLine(TextBox4.Text)
        Writer.WriteLine(TextBox3.Text)
        Writer.WriteLine(TextBox9.Text)
        Writer.WriteLine(TextBox16.Text)
        Writer.WriteLine(TextBox17.Text)
        Writer.WriteLine(TextBox18.Text)
        Writer.WriteLine(TextBox19.Text)
        Writer.WriteLine(TextBox25.Text)
        Writer.WriteLine(TextBox26.Text)
        Writer.WriteLine(ComboBox1.Text)
        Writer.WriteLine(TextBox8.Text)
        Writer.WriteLine(Label71.Text)
        Writer.WriteLine(Label72.Text)
        Writer.WriteLine(Label73.Text)
        Writer.WriteLine(MBC)
        Writer.WriteLine(Label74.Text)
        Writer.WriteLine(Label75.Text)
        Writer.WriteLine(Label76.Text)
        Writer.WriteLine(TextBox21.Text)
        Writer.WriteLine(ComboBox21.Text)
        Writer.WriteLine(StartMeUp)
        Writer.WriteLine(Clones)
        Writer.WriteLine(AllowAddFav)
        Writer.WriteLine(AllowRemFav)
        Writer.WriteLine(Other)
        Writer.WriteLine(ComboBox25.Text)
        ' Writes the myAL entry at each combo's selected index rather than the combo text, so each
        ' combo's items must stay in the same order as myAL.
        Writer.WriteLine(myAL.Item(ComboBox2.SelectedIndex))
        Writer.WriteLine(myAL.Item(ComboBox3.SelectedIndex))
        Writer.WriteLine(myAL.Item(ComboBox4.SelectedIndex))
        Writer.WriteLine(myAL.Item(ComboBox5.SelectedIndex))
        Writer.WriteLine(myAL.Item(ComboBox6.SelectedIndex))
        Writer.WriteLine(myAL.Item(ComboBox7.SelectedIndex))
        Writer.WriteLine(myAL.Item(ComboBox8.SelectedIndex))
        Writer.WriteLine(myAL.Item(ComboBox9.SelectedIndex))
        Writer.WriteLine(myAL.Item(ComboBox10.SelectedIndex))
        Writer.WriteLine(myAL.Item(ComboBox11.SelectedIndex))
        Writer.WriteLine(myAL.Item(ComboBox12.SelectedIndex))
        Writer.WriteLine(myAL.Item(ComboBox20.SelectedIndex))
        Writer.WriteLine(myAL.Item(ComboBox26.SelectedIndex))
        Writer.WriteLine(TextBox7.Text)
        Writer.WriteLine(ACMode)
        Writer.WriteLine(Zoom)
        Writer.WriteLine(CubeSpin)
        Writer.WriteLine(ShowGameX)
        Writer.WriteLine(CubeStyle)
        Writer.WriteLine(LCase(ComboBox15.Text))
        Writer.WriteLine(TextBox13.Text)
        Writer.WriteLine(TextBox14.Text)
        Writer.WriteLine(SoundStartup)
        Writer.WriteLine(SoundWheelTick)
        Writer.WriteLine(SoundSwitchCubeArt)
        Writer.WriteLine(SoundJump)
        Writer.WriteLine(SoundRunGame)
        Writer.WriteLine(SoundFinish)
        Writer.WriteLine(SoundAddFavorites)
        Writer.WriteLine(MStyle)
        Writer.WriteLine(MMode)
        Writer.WriteLine(TextBox22.Text)
        Writer.WriteLine(TextBox23.Text)
        Writer.WriteLine(ShowClock)
        Writer.WriteLine(ShowCBinfo)
        Writer.WriteLine(MButtons)
        Writer.WriteLine(DIR)
        Writer.WriteLine(Rotate)
        Writer.WriteLine(speed)
        Writer.WriteLine(StartUp)
        Writer.WriteLine(ComboBox22.Text)
        Writer.Flush()
        Writer.Close()
        fs.Close()
    End Sub
    ''' <summary>
    ''' Replaces other.txt with TextBox28's text exactly as typed, because Write adds no line
    ''' ending.
    ''' </summary>
    Sub SaveOther()
        Dim fName As String
        Dim fs As FileStream
        Dim Writer As StreamWriter
        fName = Application.StartupPath & "\cfg\other.txt"
        fs = New FileStream(fName, FileMode.Create, FileAccess.Write, FileShare.ReadWrite)
        Writer = New StreamWriter(fs)

        Writer.Write(TextBox28.Text)
        Writer.Flush()
        Writer.Close()
        fs.Close()
    End Sub

    ''' <summary>
    ''' Clears the status bar whenever one of the listed controls loses focus.
    ''' </summary>
    Private Sub EmptyStatusBar(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
     ComboBox15.LostFocus, ComboBox8.LostFocus, _
     ComboBox7.LostFocus, ComboBox6.LostFocus, ComboBox23.LostFocus, ComboBox19.LostFocus, ComboBox17.LostFocus, _
     CheckBox11.LostFocus
        StatusBar1.Text = ""
    End Sub


    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click

        If LoadFinish = True Then
            'update resources (ram)
            System.GC.Collect()
        End If

    End Sub


    ''' <summary>
    ''' Click handlers check Checked again before storing MBC as random or static. The LoadFinish
    ''' check keeps changes made before loading completes from triggering a save.
    ''' </summary>
    Private Sub RadioButton11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton11.Click
        If RadioButton11.Checked = True Then
            MBC = "random"
            If LoadFinish = True Then SaveConfig()
        End If
    End Sub

    Private Sub RadioButton12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton12.Click
        If RadioButton12.Checked = True Then
            MBC = "static"
            If LoadFinish = True Then SaveConfig()
        End If
    End Sub


    ''' <summary>
    ''' Same pattern for DIR, which is written to config.ini as AZ or ZA.
    ''' </summary>
    Private Sub RadioButton9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
        If RadioButton9.Checked = True Then
            DIR = "AZ"
            If LoadFinish = True Then SaveConfig()
        End If
    End Sub

    Private Sub RadioButton10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton10.Click
        If RadioButton10.Checked = True Then
            DIR = "ZA"
            If LoadFinish = True Then SaveConfig()
        End If
    End Sub


    ''' <summary>
    ''' Moves a top-level category up one place. It inserts a copy before the previous sibling and
    ''' removes the original. SaveCat runs after loading even when nothing moved, for example when
    ''' the first node is selected. Nodes with a parent are ignored.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' With no node selected there is nothing to move.
        Dim selectedNode As TreeNode
        selectedNode = TreeView2.SelectedNode
        If selectedNode Is Nothing Then Exit Sub
        ' TreeNode.Clone copies the node together with its children, so the inserted copy keeps
        ' the category's subtree.
        Dim nodetomove As TreeNode = selectedNode.Clone()
        If TreeView2.SelectedNode.Parent Is Nothing Then
            Try
                If Not selectedNode.PrevNode Is Nothing Then
                    ' For a node at index 3, the copy goes in at 2 and the original shifts to 4.
                    ' The original is then removed, leaving the copy at 2.
                    TreeView2.Nodes.Insert(selectedNode.Index - 1, nodetomove)
                    selectedNode.Remove()
                    TreeView2.SelectedNode = nodetomove
                End If
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
            If LoadFinish = True Then SaveCat()
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim selectedNode As TreeNode
        selectedNode = TreeView2.SelectedNode
        If selectedNode Is Nothing Then Exit Sub
        Dim nodetomove As TreeNode = selectedNode.Clone()
        If TreeView2.SelectedNode.Parent Is Nothing Then
            Try
                If Not selectedNode.NextNode Is Nothing Then
                    ' Index + 2 is used because the original still occupies its slot. For a node
                    ' at 3 whose next sibling is at 4, the copy goes in at 5. Removing the
                    ' original at 3 leaves the copy at 4, just after that sibling. The last node
                    ' has no NextNode and stays where it is.
                    TreeView2.Nodes.Insert(selectedNode.Index + 2, nodetomove)
                    selectedNode.Remove()
                    TreeView2.SelectedNode = nodetomove
                End If
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
            If LoadFinish = True Then SaveCat()
        End If
    End Sub

    ''' <summary>
    ''' Shows and stores the speed. Before LoadFinish is set, a change only updates the label and
    ''' the field.
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        Label80.Text = TrackBar1.Value
        speed = TrackBar1.Value
        If LoadFinish = True Then SaveConfig()
    End Sub

    Private Sub btnFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        Dim TN As TreeNode
        Dim TNC As Integer = 0
        ' Wraps the filter in * wildcards so Like matches anywhere in the node text, and
        ' upper-cases both sides to ignore case. An empty filter gives ** and matches every game.
        ' Characters such as ?, # and [ in the filter act as Like pattern characters.
        Dim HL As String = "*" & txtFilter.Text & "*"
        For Each TN In tvMainList.Nodes
            With tvMainList.Nodes
                ' Wait is left False here, so each uncheck fires AfterCheck, which recounts and,
                ' after loading, rewrites mylist.txt.
                If TN.Text.ToUpper Like HL.ToUpper Then
                    TN.Checked = False
                    ' TNC counts every match, including games that were already unchecked.
                    TNC += 1
                    ' DoEvents lets the form repaint and respond during long passes over the list.
                    Application.DoEvents()
                End If
            End With
        Next
        MsgBox("Done," & TNC.ToString & " Games Removed")
        Count()
    End Sub


    ''' <summary>
    ''' Every check change, from the user or from code, recounts the list. Count then saves it
    ''' unless Wait is set.
    ''' </summary>
    Private Sub tvMainList_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvMainList.AfterCheck
        Count()
    End Sub

    Private Sub btnClones_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClones.Click
        Dim TN As TreeNode
        Dim TNC As Integer = 0
        Cursor.Current = Cursors.WaitCursor
        ' Wait suppresses the per-node save in Count. Only the final Count call below writes
        ' mylist.txt.
        Wait = True
        For Each TN In tvMainList.Nodes
            With tvMainList.Nodes
                ' Keeps a game only when Nodes(1) equals name= plus Nodes(0), meaning the game is
                ' its own parent. With Nodes(0) abc and Nodes(1) name=xyz the test differs and the
                ' game is unchecked; name=abc keeps it. TNC counts clones that were already
                ' unchecked as well.
                If "name=" & TN.Nodes(0).Text <> TN.Nodes(1).Text Then
                    TN.Checked = False
                    TNC += 1
                    Application.DoEvents()
                End If
            End With
        Next
        Cursor.Current = Cursors.Default
        MsgBox("Done," & TNC.ToString & " Games Removed")
        Wait = False
        Count()
    End Sub

    Private Sub btnFilterByController_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFilterByController.Click
        Dim TN As TreeNode
        Dim TNC As Integer = 0
        Wait = True
        For Each TN In tvMainList.Nodes
            With tvMainList.Nodes
                ' Compares Nodes(2) with the chosen controller, ignoring case. cbControllers is
                ' filled from the same child by GetControllerTypes.
                If TN.Nodes(2).Text.ToUpper = cbControllers.Text.ToUpper Then
                    TN.Checked = False
                    TNC += 1
                    Application.DoEvents()
                End If
            End With
        Next
        MsgBox("Done," & TNC.ToString & " Games Removed")
        Wait = False
        Count()
    End Sub

    Private Sub btnCheck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        Cursor.Current = Cursors.WaitCursor
        Wait = True
        Dim TN As TreeNode
        ' Only nodes whose state differs are changed, and nothing changes while tvMainList is
        ' disabled; Count still runs at the end.
        If tvMainList.Enabled = True Then
            For Each TN In tvMainList.Nodes
                If Not TN.Checked Then
                    TN.Checked = True
                    Application.DoEvents()
                End If
            Next
        End If
        Cursor.Current = Cursors.Default
        Wait = False
        Count()
    End Sub
    Private Sub btnUncheck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUncheck.Click
        Wait = True
        Cursor.Current = Cursors.WaitCursor
        Dim TN As TreeNode
        If tvMainList.Enabled = True Then
            For Each TN In tvMainList.Nodes
                If TN.Checked Then
                    TN.Checked = False
                    Application.DoEvents()
                End If
            Next
        End If
        Cursor.Current = Cursors.Default
        Wait = False
        Count()
    End Sub
    ''' <summary>
    ''' Walks the whole list on every call, so with Wait set each check change still costs a full
    ''' pass; only the save is deferred. Saving also requires LoadFinish, so the list is not
    ''' rewritten while it is being filled.
    ''' </summary>
    Private Sub Count()
        Dim TN As TreeNode
        Dim TNC As Integer = 0
        For Each TN In tvMainList.Nodes
            With tvMainList.Nodes
                If TN.Checked Then
                    TNC += 1

                End If
            End With
        Next
        lblGamesLeft.Text = TNC.ToString & " Games Checked"
        If LoadFinish = True And Wait = False Then savetree()
    End Sub
    ''' <summary>
    ''' Rewrites mylist.txt with five lines per checked game: Nodes(1), the name= line; Nodes(0);
    ''' the node text; Nodes(2), the controller; and Nodes(3). This mirrors the five-line layout of
    ''' myrominfo.txt. Unchecked games are left out, so a fully unchecked list gives an empty file.
    ''' </summary>
    Private Sub savetree()
        Dim fName As String
        Dim fs As FileStream
        Dim Writer As StreamWriter
        Dim TN As TreeNode
        fName = Application.StartupPath & "\cfg\mylist.txt"
        fs = New FileStream(fName, FileMode.Create, FileAccess.Write, FileShare.ReadWrite)
        Writer = New StreamWriter(fs)

        For Each TN In tvMainList.Nodes
            If TN.Checked Then
                Writer.WriteLine(TN.Nodes(1).Text)
                Writer.WriteLine(TN.Nodes(0).Text)
                Writer.WriteLine(TN.Text)
                Writer.WriteLine(TN.Nodes(2).Text)
                Writer.WriteLine(TN.Nodes(3).Text)
            End If

        Next
        Writer.Flush()
        Writer.Close()
        fs.Close()
    End Sub
    ''' <summary>
    ''' Adds each distinct Nodes(2) text to cbControllers in first-seen order. LastOne skips the
    ''' item scan when a node repeats the controller just added. For example, controllers joy, joy,
    ''' dial, joy produce the list joy, dial.
    ''' </summary>
    Private Sub GetControllerTypes()
        Dim TN As TreeNode
        Dim FoundIt As Boolean = False
        Dim LastOne As String = ""
        For Each TN In tvMainList.Nodes
            With tvMainList.Nodes
                If TN.Nodes(2).Text <> LastOne Then
                    For i As Integer = 0 To cbControllers.Items.Count - 1
                        If TN.Nodes(2).Text = cbControllers.Items(i) Then FoundIt = True
                    Next
                    If FoundIt = False Then
                        cbControllers.Items.Add(TN.Nodes(2).Text)
                        LastOne = TN.Nodes(2).Text
                    Else
                        ' FoundIt must be reset here, because otherwise it would carry over into
                        ' the next node's scan and block an addition.
                        FoundIt = False
                    End If
                End If
            End With
        Next
    End Sub

    Private Sub GroupBox32_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
