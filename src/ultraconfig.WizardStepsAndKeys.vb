' Runs the steps that build this form's data files and fills the key-mapping screen. Two steps run
' the emulator named in TextBox4 from the folder in TextBox1 through a command shell, redirect its
' listing output into files under the cfg folder beside the application, poll the file size on the
' NT platform until it stops growing, then wait for the shell and judge the result. Two more steps
' run helper programs and reload the form's lists or tree from their output. Every successful step
' adds 25 to ProgressBar1 and shows its value in Label13. FillKeyCombos needs myAL, the saved CNin
' values and Controller set before it runs.
Imports System.IO
Imports Microsoft.Win32
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Partial Public Class ultraconfig
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds the platform name string, rewritten by each shell step before use; only the exact
    ''' value "Win32NT" selects cmd.exe and the size-polling loop, and every other platform takes
    ''' the command.com path.
    ''' </summary>
    Dim OS As String
    ''' <summary>
    ''' Each CNin holds the saved key code for ComboBoxN. FillKeyCombos selects the item at the index
    ''' where myAL holds that value, and leaves the combo as it is when no entry matches.
    ''' </summary>
    Dim C2in As Integer
    Dim C3in As Integer
    Dim C4in As Integer
    Dim C5in As Integer
    Dim C6in As Integer
    Dim C7in As Integer
    Dim C8in As Integer
    ''' <summary>
    ''' This one is a String while the others are Integer, so FillKeyCombos compares it as text. A
    ''' saved "07" would not match the "7" entry, although the Integer fields would.
    ''' </summary>
    Dim C26in As String
    Dim C9in As Integer
    Dim C10in As Integer
    Dim C11in As Integer
    Dim C12in As Integer
    Dim C20in As Integer
    Dim Wait As Boolean
    ''' <summary>
    ''' FillKeyCombos adds to this list without creating it, so an ArrayList must be assigned here
    ''' before FillKeyCombos runs.
    ''' </summary>
    Dim myAL As ArrayList
    ''' <summary>
    ''' Shown in ComboBox22 by FillKeyCombos; any value other than exactly "Custom" makes that
    ''' method call DisableCombos.
    ''' </summary>
    Dim Controller As String

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' Its text is compared against exact item strings, so the chosen item decides which listing
    ''' switch is passed to the emulator and which helper program runs.
    ''' </summary>
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
#End Region

    ''' <summary>
    ''' Builds li.txt by running the emulator's listing switch with its output redirected, then
    ''' reports success, failure or the unmeasurable older-platform case.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Dim myProcess As New System.Diagnostics.Process()
        'Launch li.txt creation
        If System.IO.Directory.Exists(TextBox1.Text) = False Then
            MsgBox("Error! LI.txt not created, Please make sure your Path, EXE name and version of MAME/M32 are correct.")
            Exit Sub
        End If
        ' The shell started below inherits this current directory, which is how the bare program
        ' name from TextBox4 is found in the emulator folder.
        System.Environment.CurrentDirectory = TextBox1.Text
        Dim exeStartInfo As String = TextBox4.Text
        Dim oldsize As Long
        Dim newsize As Long
        Dim strargs As String
        ' Both selections that name newer versions use -listxml and every other selection uses
        ' -listinfo; Chr(34) quotes the output path so a startup folder containing spaces still
        ' works.
        If ComboBox24.Text = "Version .84 or Newer" Or ComboBox24.Text = "Hotfix .106 or Newer" Then
            strargs = " -listxml > " & Chr(34) & Application.StartupPath & "\cfg\li.txt" & Chr(34)
        Else : strargs = " -listinfo > " & Chr(34) & Application.StartupPath & "\cfg\li.txt" & Chr(34)
        End If
        OS = System.Environment.OSVersion.Platform.ToString
        myProcess.StartInfo.WorkingDirectory = TextBox1.Text
        If OS = "Win32NT" Then
            ' With && each echo must succeed before the next command runs, and the redirect binds
            ' only to the final emulator command, so the messages appear in the console window
            ' while only the emulator's output reaches li.txt.
            myProcess = Process.Start("cmd.exe", "/c echo Creating Li.Txt" & _
            " && echo This will take a few minutes at most. Please Wait." & _
            " && Echo This window will close by itself when finished" & " &&" & exeStartInfo & strargs)
        Else
            myProcess = Process.Start("command.com", "/c " & exeStartInfo & strargs)
            ' The live size labels are hidden here because the polling loop below runs only on the
            ' NT platform, so they would never update.
            Label45.Visible = False
            Label47.Visible = False
        End If


        ' The one-second pause gives the shell time to create the redirect target; FileInfo.Length
        ' throws if the file does not exist yet when it is read.
        System.Threading.Thread.Sleep(1000)
        Dim fi As System.IO.FileInfo
        fi = New System.IO.FileInfo(Application.StartupPath & "\cfg\li.txt")
        oldsize = fi.Length
        If OS = "Win32NT" Then
            ' Each pass keeps the previous reading in newsize, waits, rereads the size and stops
            ' once two readings match; for example 0, 4096, 8192, 8192 ends on the fourth reading.
            ' DoEvents keeps the form painting Label45 while the loop holds the UI thread.
            Do
                newsize = oldsize
                Me.Label45.Text = newsize.ToString
                System.Threading.Thread.Sleep(500)
                System.Windows.Forms.Application.DoEvents()
                Dim fi2 As System.IO.FileInfo
                fi2 = New System.IO.FileInfo(Application.StartupPath & "\cfg\li.txt")
                oldsize = fi2.Length
            Loop While oldsize <> newsize
        End If
        ' On the NT platform this runs after the size has settled; elsewhere it is the only wait.
        ' A pause in writing longer than the poll interval ends the loop early, but this call
        ' still blocks until the shell exits.
        myProcess.WaitForExit()
        myProcess.Close()
        ' An empty file counts as not created, except for MAME32 outside NT, which is still writing it.
        If System.IO.File.Exists(Application.StartupPath & "\cfg\li.txt") = False Then
            MsgBox("Error! LI.txt not created, Please make sure your Path, EXE name and version of MAME/M32 are correct.")
        ElseIf LCase(exeStartInfo) = "mame32.exe" And OS <> "Win32NT" Then
            'Win9x has issues with running the -listinfo switch which coupled with MAME32 prevents
            'us from telling when LI.txt has finished being created. Therefor,
            'we will notify the user that they can either upgrade to XP, stop using mame and m32,
            'or use 0 byte file size as approximation of process finishing
            Shell("explorer " & Application.StartupPath & "\cfg", AppWinStyle.MinimizedFocus)
            ' SystemModal keeps the notice on top while the cfg folder opens minimized so the user
            ' can watch the file size; this branch does not advance the progress bar.
            MsgBox("The combination of MAME32 and Win9x make it difficult to determine when LI.txt will be finished being created." & _
                " The file is being created right now, but I have no way to show you that. Every different version of MAME has a " & _
                "different size LI.txt, so I can't tell you how big it should be. To avoid this issue, you can either: Only use MAME on a 9x " & _
                "machine, which does not encounter this problem, or upgrade to XP/2k. Hopefully by the time you finish reading this, " & _
                "LI.txt will have been created. The only way to check this is to go to the ultrastyle/cfg folder and check the file size, " & _
                "if it is anything other then 0, the file is done. This may take a few minutes. That folder should be in the taskbar now.", MsgBoxStyle.SystemModal, "Win9x, Mame32, and You...")
        ElseIf FileLen(Application.StartupPath & "\cfg\li.txt") = 0 Then
            ' The shell creates the redirect target even when the emulator does not run.
            MsgBox("Error! LI.txt not created, Please make sure your Path, EXE name and version of MAME/M32 are correct.")
        Else
            ' Each completed step adds 25, and repeating a step adds again until Increment clamps
            ' at Maximum; the label shows the raw Value followed by a percent sign.
            Me.ProgressBar1.Increment(25)
            Me.Label13.Text = Me.ProgressBar1.Value.ToString & "%"
            MsgBox("Done Creating LI.txt!")
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the li.txt step but writes sets.txt from -verifyroms and polls once a second
    ''' instead of every half second.
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Dim myProcess As New System.Diagnostics.Process()
        'Launch sets.txt creation
        If System.IO.Directory.Exists(TextBox1.Text) = False Then
            MsgBox("Error! Sets.txt not created, Please make sure your Path, EXE name and version of MAME/M32 are correct.")
            Exit Sub
        End If
        System.Environment.CurrentDirectory = TextBox1.Text
        Dim strargs As String
        ' Only the hotfix selection omits the * argument; every other selection, including a blank
        ' one, passes -verifyroms *.
        If ComboBox24.Text = "Hotfix .106 or Newer" Then
            strargs = " -verifyroms > " & Chr(34) & Application.StartupPath & "\cfg\sets.txt" & Chr(34)
        Else : strargs = " -verifyroms * > " & Chr(34) & Application.StartupPath & "\cfg\sets.txt" & Chr(34)
        End If
        Dim exeStartInfo As String = TextBox4.Text
        OS = System.Environment.OSVersion.Platform.ToString
        myProcess.StartInfo.WorkingDirectory = TextBox1.Text
        If OS = "Win32NT" Then
            myProcess = Process.Start("cmd.exe", "/c echo Creating Sets.Txt" & _
            " && echo This will take a few minutes at most. Please Wait." & _
            " && Echo This window will close by itself when finished" & " &&" & exeStartInfo & strargs)
        Else
            myProcess = Process.Start("command.com", "/c " & exeStartInfo & strargs)
            Me.Label48.Visible = False
            Me.Label55.Visible = False
        End If
        System.Threading.Thread.Sleep(1000)
        Dim oldsize As Long
        Dim newsize As Long
        ' FileLen throws if sets.txt has not been created within the one-second pause, just as
        ' FileInfo.Length does in the li.txt step.
        oldsize = FileLen(Application.StartupPath & "\cfg\sets.txt")
        If OS = "Win32NT" Then
            Do
                newsize = oldsize
                Me.Label55.Text = newsize.ToString
                System.Threading.Thread.Sleep(1000)
                System.Windows.Forms.Application.DoEvents()
                Dim fi2 As System.IO.FileInfo
                fi2 = New System.IO.FileInfo(Application.StartupPath & "\cfg\sets.txt")
                oldsize = fi2.Length
            Loop While oldsize <> newsize
        End If
        myProcess.WaitForExit()
        myProcess.Close()
        If System.IO.File.Exists(Application.StartupPath & "\cfg\sets.txt") = False Then
            MsgBox("Error! Sets.txt not created, Please make sure your Path, EXE name and version of MAME/M32 are correct.")
        ElseIf LCase(exeStartInfo) = "mame32.exe" And OS <> "Win32NT" Then
            'Win9x has issues with running the -verifyroms switch which coupled with MAME32 prevents
            'us from telling when Sets.txt has finished being created. Therefor,
            'we will notify the user that they can either upgrade to XP, stop using mame and m32,
            'or use 0 byte file size as approximation of process finishing
            Shell("explorer " & Application.StartupPath & "\cfg", AppWinStyle.MinimizedFocus)
            MsgBox("The combination of MAME32 and Win9x make it difficult to determine when Sets.txt will be finished being created." & _
                " The file is being created right now, but I have no way to show you that. Every different version of MAME has a " & _
                "different size Sets.txt, so I can't tell you how big it should be. To avoid this issue, you can either: Only use MAME on a 9x " & _
                "machine, which does not encounter this problem, or upgrade to XP/2k. Hopefully by the time you finish reading this, " & _
                "Sets.txt will have been created. The only way to check this is to go to the ultrastyle/cfg folder and check the file size, " & _
                "if it is anything other then 0, the file is done. This may take a few minutes. That folder should be in the taskbar now.", MsgBoxStyle.SystemModal, "Win9x, Mame32, and You...")
        ElseIf FileLen(Application.StartupPath & "\cfg\sets.txt") = 0 Then
            ' The shell creates the redirect target even when the emulator does not run.
            MsgBox("Error! Sets.txt not created, Please make sure your Path, EXE name and version of MAME/M32 are correct.")
        Else
            Me.ProgressBar1.Increment(25)
            Me.Label13.Text = Me.ProgressBar1.Value.ToString & "%"
            MsgBox("Done Creating Sets.txt!")
        End If
    End Sub

    ''' <summary>
    ''' Runs the helper that builds myrominfo.txt, blocking the form until it exits, then refills
    ''' the lists from that file.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Dim myProcess As New System.Diagnostics.Process()
        'Launch MyRominfo creation
        System.Environment.CurrentDirectory = Application.StartupPath
        myProcess.StartInfo.WorkingDirectory = Application.StartupPath
        ' The hotfix selection picks a separate helper program; both are started by bare name,
        ' resolved against the startup folder set as current directory above.
        If ComboBox24.Text = "Hotfix .106 or Newer" Then
            myProcess = Process.Start("MyRomInfoHotfix.exe")
        Else : myProcess = Process.Start("MyRomInfo.exe")
        End If
        myProcess.WaitForExit()
        myProcess.Close()
        ' Only the file's existence is tested, so a myrominfo.txt left by an earlier run also
        ' counts as success and advances the bar.
        If System.IO.File.Exists(Application.StartupPath & "\cfg\myrominfo.txt") = True Then
            Me.ProgressBar1.Increment(25)
            Me.Label13.Text = Me.ProgressBar1.Value.ToString & "%"
            ' LoadFinish is held False for the whole refill, so any code that tests it treats the
            ' form as still loading until FillLists returns.
            LoadFinish = False
            FillLists()
            LoadFinish = True
        End If
    End Sub

    ''' <summary>
    ''' Runs CatConfig.exe from the startup folder, waits for it, and rebuilds the category tree
    ''' when category.txt exists afterwards.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Dim myProcess As New System.Diagnostics.Process()
        'Launch category creation
        System.Environment.CurrentDirectory = Application.StartupPath
        myProcess.StartInfo.WorkingDirectory = Application.StartupPath
        myProcess = Process.Start("CatConfig.exe")
        myProcess.WaitForExit()
        myProcess.Close()
        If System.IO.File.Exists(Application.StartupPath & "\cfg\category.txt") = True Then
            Me.ProgressBar1.Increment(25)
            Me.Label13.Text = Me.ProgressBar1.Value.ToString & "%"
            LoadFinish = False
            FillTree2()
            LoadFinish = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the page through the shell's default handler, without waiting.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        Process.Start("http://fe.donkeyfly.com/controls/controls.php")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Process.Start("www.mameworld.net/catlist")
    End Sub

    ''' <summary>
    ''' Hover text in Label65 explains the category download; leaving GroupBox34 restores the
    ''' general help for this step.
    ''' </summary>
    Private Sub LinkLabel6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel6.MouseHover
        Me.Label65.Text = "Catlist is a depository of files that is used to categorize your games. If you want to use " & _
        "ultrastyle in filtered mode, you will have to download either catlist.ini or genrev.ini from the catlist website."
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Process.Start("http://nplayers.arcadebelgium.be")
    End Sub

    Private Sub LinkLabel7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel7.MouseHover
        Me.Label65.Text = "NPlayers is a category file that will give you additional player information. Download and place in the NPlayers subdirectory." & _
            " Please only download the MAME version of Nplayers regardless of which version (MAME or MAME32) you have."
    End Sub

    ''' <summary>
    ''' Restores the general help text for the optional category step that the link hovers replace.
    ''' </summary>
    Private Sub GroupBox34_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox34.MouseLeave
        Me.Label65.Text = "This step is optional. If you want to have filtering enabled, you have to download the catlist.ini or genrev.ini file from the catlist" & _
            " link below. Please make sure to download the catlist or genrev file that is the same as the version of MAME that you are using. Once you " & _
            "have unzipped the file, go to the Filtering options tab, and check the ultrastyle filtering box. Browse for the path to your catlist.ini " & _
            "or genrev.ini file and be sure to click the 'Save Filtering options' button at the lower righthand corner. When you have finished that, come" & _
            " back to this tab and click on the CatConfig button below."
    End Sub

    ''' <summary>
    ''' Builds the shared list of key values, fills the thirteen key combos, selects each saved
    ''' value, and then sets up the controller list. Each call appends every entry to myAL and
    ''' ComboBox22 again, so it is meant to run once per list.
    ''' </summary>
    Sub FillKeyCombos()
        ' Entry order matters because the position of a value in myAL is used as the item index in
        ' every key combo. The values rise with gaps: 58 is absent, so "59" sits at index 57 and
        ' "60" at index 58, and a saved 58 matches nothing.
        myAL.Add("1")
        myAL.Add("2")
        myAL.Add("3")
        myAL.Add("4")
        myAL.Add("5")
        myAL.Add("6")
        myAL.Add("7")
        myAL.Add("8")
        myAL.Add("9")
        myAL.Add("10")
        myAL.Add("11")
        myAL.Add("12")
        myAL.Add("13")
        myAL.Add("14")
        myAL.Add("15")
        myAL.Add("16")
        myAL.Add("17")
        myAL.Add("18")
        myAL.Add("19")
        myAL.Add("20")
        myAL.Add("21")
        myAL.Add("22")
        myAL.Add("23")
        myAL.Add("24")
        myAL.Add("25")
        myAL.Add("26")
        myAL.Add("27")
        myAL.Add("28")
        myAL.Add("29")
        myAL.Add("30")
        myAL.Add("31")
        myAL.Add("32")
        myAL.Add("33")
        myAL.Add("34")
        myAL.Add("35")
        myAL.Add("36")
        myAL.Add("37")
        myAL.Add("38")
        myAL.Add("39")
        myAL.Add("40")
        myAL.Add("41")
        myAL.Add("42")
        myAL.Add("43")
        myAL.Add("44")
        myAL.Add("45")
        myAL.Add("46")
        myAL.Add("47")
        myAL.Add("48")
        myAL.Add("49")
        myAL.Add("50")
        myAL.Add("51")
        myAL.Add("52")
        myAL.Add("53")
        myAL.Add("54")
        myAL.Add("55")
        myAL.Add("56")
        myAL.Add("57")
        myAL.Add("59")
        myAL.Add("60")
        myAL.Add("61")
        myAL.Add("62")
        myAL.Add("63")
        myAL.Add("64")
        myAL.Add("65")
        myAL.Add("66")
        myAL.Add("67")
        myAL.Add("68")
        myAL.Add("69")
        myAL.Add("70")
        myAL.Add("71")
        myAL.Add("72")
        myAL.Add("73")
        myAL.Add("74")
        myAL.Add("75")
        myAL.Add("76")
        myAL.Add("77")
        myAL.Add("78")
        myAL.Add("79")
        myAL.Add("80")
        myAL.Add("81")
        myAL.Add("82")
        myAL.Add("83")
        myAL.Add("87")
        myAL.Add("88")
        myAL.Add("156")
        myAL.Add("157")
        myAL.Add("181")
        myAL.Add("184")
        myAL.Add("199")
        myAL.Add("200")
        myAL.Add("201")
        myAL.Add("203")
        myAL.Add("205")
        myAL.Add("207")
        myAL.Add("208")
        myAL.Add("209")
        myAL.Add("210")
        myAL.Add("211")
        myAL.Add("219")
        myAL.Add("220")
        ' Every combo filled here must end up holding an item at each index of myAL in the same
        ' order, because the loops below read Items(loopIndex) directly and an index past the end
        ' throws.
        Call FillComboBox(ComboBox2)
        Call FillComboBox(ComboBox3)
        Call FillComboBox(ComboBox4)
        Call FillComboBox(ComboBox5)
        Call FillComboBox(ComboBox6)
        Call FillComboBox(ComboBox7)
        Call FillComboBox(ComboBox8)
        Call FillComboBox(ComboBox9)
        Call FillComboBox(ComboBox10)
        Call FillComboBox(ComboBox11)
        Call FillComboBox(ComboBox12)
        Call FillComboBox(ComboBox20)
        Call FillComboBox(ComboBox26)
        Dim loopIndex As Integer
        ' The loop scans the whole list without stopping; since values are unique, at most one
        ' index matches. For example, C2in = 60 matches "60" at index 58, so ComboBox2 shows its
        ' item 58. An unset field keeps its default 0, which matches nothing because the list
        ' starts at "1".
        For loopIndex = 0 To myAL.Count() - 1
            If myAL(loopIndex) = C2in Then
                ComboBox2.Text = ComboBox2.Items(loopIndex)
            End If
        Next loopIndex
        For loopIndex = 0 To myAL.Count() - 1
            If myAL(loopIndex) = C3in Then
                ComboBox3.Text = ComboBox3.Items(loopIndex)
            End If
        Next loopIndex
        For loopIndex = 0 To myAL.Count() - 1
            If myAL(loopIndex) = C4in Then
                ComboBox4.Text = ComboBox4.Items(loopIndex)
            End If
        Next loopIndex
        For loopIndex = 0 To myAL.Count() - 1
            If myAL(loopIndex) = C5in Then
                ComboBox5.Text = ComboBox5.Items(loopIndex)
            End If
        Next loopIndex
        For loopIndex = 0 To myAL.Count() - 1
            If myAL(loopIndex) = C6in Then
                ComboBox6.Text = ComboBox6.Items(loopIndex)
            End If
        Next loopIndex
        For loopIndex = 0 To myAL.Count() - 1
            If myAL(loopIndex) = C7in Then
                ComboBox7.Text = ComboBox7.Items(loopIndex)
            End If
        Next loopIndex
        For loopIndex = 0 To myAL.Count() - 1
            If myAL(loopIndex) = C8in Then
                ComboBox8.Text = ComboBox8.Items(loopIndex)
            End If
        Next loopIndex
        For loopIndex = 0 To myAL.Count() - 1
            If myAL(loopIndex) = C9in Then
                ComboBox9.Text = ComboBox9.Items(loopIndex)
            End If
        Next loopIndex
        For loopIndex = 0 To myAL.Count() - 1
            If myAL(loopIndex) = C10in Then
                ComboBox10.Text = ComboBox10.Items(loopIndex)
            End If
        Next loopIndex
        For loopIndex = 0 To myAL.Count() - 1
            If myAL(loopIndex) = C11in Then
                ComboBox11.Text = ComboBox11.Items(loopIndex)
            End If
        Next loopIndex
        For loopIndex = 0 To myAL.Count() - 1
            If myAL(loopIndex) = C12in Then
                ComboBox12.Text = ComboBox12.Items(loopIndex)
            End If
        Next loopIndex
        For loopIndex = 0 To myAL.Count() - 1
            If myAL(loopIndex) = C20in Then
                ComboBox20.Text = ComboBox20.Items(loopIndex)
            End If
        Next loopIndex
        For loopIndex = 0 To myAL.Count() - 1
            If myAL(loopIndex) = C26in Then
                ComboBox26.Text = ComboBox26.Items(loopIndex)
            End If
        Next loopIndex
        ' The six controller choices are added in this fixed order, then the saved Controller text
        ' is shown.
        ComboBox22.Items.Add("Default")
        ComboBox22.Items.Add("HotRod Classic")
        ComboBox22.Items.Add("HotRod SE")
        ComboBox22.Items.Add("SlikStik")
        ComboBox22.Items.Add("X-Arcade")
        ComboBox22.Items.Add("Custom")
        ComboBox22.Text = Controller
        ' A Nothing Controller compares as an empty string, so it also calls DisableCombos; only
        ' an exact "Custom" leaves the key combos as they are.
        If Controller <> "Custom" Then
            DisableCombos()
        End If
    End Sub

End Class
