' Drives external command-line tools from a form. Each action button starts a worker thread that
' opens a hidden cmd, types one tool command built from the quoted paths in the text boxes, sends
' exit and reads all output. The worker stores that output in a ResultsN field, then invokes the
' matching UpdateTextN delegate so the UI thread shows it. Three of the four jobs pair with a
' timer that advances a progress bar once per tick while the tool runs. When the tool finishes,
' the worker forces the bar full, plays a sound and fills the Complete dialog with the file size,
' the location, and the ID and title read by Get_Game_Info.
Imports System.IO
Imports System.Threading
Public Class Form1
    ''' <summary>
    ''' Each ResultsN field holds one worker's captured console text. The worker thread writes it,
    ''' and the matching UpdateTextN copies it into a text box on the UI thread.
    ''' </summary>
    Dim Results2 As String

    Private Delegate Sub delUpdate2()
    ''' <summary>
    ''' Bound to UpdateText2 and passed to Me.Invoke from the worker, because the form's controls
    ''' may only be changed on the thread that created them.
    ''' </summary>
    Dim Finished2 As New delUpdate2(AddressOf UpdateText2)
    Dim Results1 As String

    Private Delegate Sub delUpdate1()
    Dim Finished1 As New delUpdate1(AddressOf UpdateText1)

    Dim Results3 As String
    Private Delegate Sub delUpdate3()
    Dim Finished3 As New delUpdate3(AddressOf UpdateText3)
    Dim Results4 As String
    Private Delegate Sub delUpdate4()
    Dim Finished4 As New delUpdate4(AddressOf UpdateText4)


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Dir returns no name when the file is absent. The path is relative to the working
        ' directory, the same way every tool command below resolves Files\.
        If (Dir("Files\unscrambler.exe") = "") Then
            FileError.ShowDialog()
        End If

        ' These tags are command-line switches. CMDAutomate3 appends the tag of each checked radio
        ' button to the command it types.
        RadioButton1.Tag = "-2"
        RadioButton2.Tag = "-4"
        RadioButton3.Tag = "-a"
        RadioButton4.Tag = "-g"
        RadioButton5.Tag = "-1"
        RadioButton6.Tag = "-0"


    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub SearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem.Click
        Help.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub

    Private Sub ButtonWii_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWii.Click
        If OpenFileDialogWii.ShowDialog() <> DialogResult.OK Then Return
        Dim file1 As String = OpenFileDialogWii.FileName
        ' The path is wrapped in quotes so that a path containing spaces reaches the tool as one
        ' argument when typed into cmd. The workers strip the quotes again after the run.
        Me.TextBoxWii.Text = Chr(34) & file1 & Chr(34)
    End Sub

    Private Sub ButtonIso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIso.Click
        If SaveFileDialogIso.ShowDialog() <> DialogResult.OK Then Return
        Dim file1 As String = SaveFileDialogIso.FileName
        Me.TextBoxIso.Text = Chr(34) & file1 & Chr(34)
    End Sub

    Private Sub ButtonImgBurn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImgBurn.Click
        If OpenFileDialogBurn.ShowDialog() <> DialogResult.OK Then Return
        Dim file1 As String = OpenFileDialogBurn.FileName
        Me.TextBoxImgBurn.Text = Chr(34) & file1 & Chr(34)
    End Sub
    ''' <summary>
    ''' Each progress timer has its own tick counter, and its start button resets it to 0.
    ''' </summary>
    Dim teller, teller2, teller3 As Integer

    Private Sub TimerProgressbar_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerProgressbar.Tick
        Me.teller += 1
        ' The bar follows the tick count. Stopping at Maximum keeps the next tick from setting
        ' Value past its range; with a Maximum of 100, the bar fills after 100 ticks unless the
        ' worker fills it first.
        Me.ProgressBar1.Value = Me.teller
        If Me.ProgressBar1.Value = Me.ProgressBar1.Maximum Then
            TimerProgressbar.Stop()
        End If
    End Sub

    Private Sub ButtonUnscramble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUnscramble.Click
        ' The counter is reset so a repeated run starts the bar from zero again.
        Me.teller = 0
        TimerProgressbar.Start()

        ' The job runs on its own thread so that the blocking ReadToEnd does not freeze the form,
        ' while the timer keeps ticking on the UI thread.
        Dim mThread As New Threading.Thread(AddressOf CMDAutomate2)
        mThread.Start()
    End Sub


    Private Sub CMDAutomate2()
        Dim player As New System.Media.SoundPlayer

        'Variables, declare streams for input/output
        Dim buildCMDprocess As New Process
        Dim reader As StreamReader
        Dim writer As StreamWriter

        'Create new Process start info for cmd
        Dim buildCMDprocessInfo As New ProcessStartInfo
        ' The tool is started through cmd so the whole command line can be typed as text and its
        ' relative path resolved from the working directory.
        buildCMDprocessInfo.FileName = "cmd"

        'Set up standard input, output.
        buildCMDprocessInfo.RedirectStandardInput = True
        buildCMDprocessInfo.RedirectStandardOutput = True
        ' UseShellExecute must be False for the standard streams to be redirected.
        buildCMDprocessInfo.UseShellExecute = False
        buildCMDprocessInfo.CreateNoWindow = True

        'Assign start info to the process
        buildCMDprocess.StartInfo = buildCMDprocessInfo

        'Start CMD
        buildCMDprocess.Start()
        'Declare cmd workspace.
        reader = buildCMDprocess.StandardOutput
        writer = buildCMDprocess.StandardInput

        'Type commands to CMD
        writer.WriteLine("Files\unscrambler.exe " + Me.TextBoxWii.Text + " " + Me.TextBoxIso.Text)

        ' Exit ends cmd once the tool returns. Without it, cmd would wait for more input, its
        ' output would never end, and ReadToEnd would never return.
        writer.WriteLine("exit")
        ' ReadToEnd blocks until cmd closes its output, so this line returns only after the tool
        ' has finished.
        Results2 = reader.ReadToEnd()
        writer.Close()
        reader.Close()
        buildCMDprocess.Close()
        ' Invoke waits for the UI thread, so the output is on screen before the progress bar is
        ' filled.
        Me.Invoke(Finished2)

        Me.Invoke(Sub()
                      ' The bar jumps to full however far the timer has got, and the timer is
                      ' stopped so it cannot move the bar afterwards.
                      Me.ProgressBar1.Value = Me.ProgressBar1.Maximum
                      TimerProgressbar.Stop()
                  End Sub)
        player.SoundLocation = "Files\complete.wav"
        player.Load()
        player.Play()
        ' The quotes are removed so File.Exists and GetFileInfo receive a plain path. The box
        ' keeps this unquoted form afterwards.
        Dim unquotedPath As String = Me.TextBoxIso.Text.Replace(Chr(34).ToString, String.Empty)
        Me.Invoke(Sub() Me.TextBoxIso.Text = unquotedPath)

        ' If the tool produced no file at this path, the job ends after the sound without showing
        ' the dialog.
        If Not File.Exists(Me.TextBoxIso.Text) Then Return
        Dim FileInfo As System.IO.FileInfo
        FileInfo = My.Computer.FileSystem.GetFileInfo(Me.TextBoxIso.Text)

        Complete.TextBoxSize.Text = FileInfo.Length & " Bytes"

        Complete.TextBoxLocation.Text = Me.TextBoxIso.Text

        Dim GameID As String = Nothing
        Dim GameTitle As String = Nothing

        ' The return value is ignored. If reading fails, GameID and GameTitle stay Nothing and the
        ' dialog's boxes are left empty.
        Get_Game_Info(Me.TextBoxIso.Text, GameID, GameTitle, "iso")
        Complete.TextBoxGameid.Text = GameID
        Complete.TextBoxGametitle.Text = GameTitle

        Complete.ShowDialog()


    End Sub

    Private Sub CMDAutomate1()

        'Variables, declare streams for input/output
        Dim buildCMDprocess As New Process
        Dim reader As StreamReader
        Dim writer As StreamWriter

        'Create new Process start info for cmd
        Dim buildCMDprocessInfo As New ProcessStartInfo
        buildCMDprocessInfo.FileName = "cmd"

        'Set up standard input, output.
        buildCMDprocessInfo.RedirectStandardInput = True
        buildCMDprocessInfo.RedirectStandardOutput = True
        buildCMDprocessInfo.UseShellExecute = False
        buildCMDprocessInfo.CreateNoWindow = True

        'Assign start info to the process
        buildCMDprocess.StartInfo = buildCMDprocessInfo

        'Start CMD
        buildCMDprocess.Start()
        'Declare cmd workspace.
        reader = buildCMDprocess.StandardOutput
        writer = buildCMDprocess.StandardInput

        'Type commands to CMD
        writer.WriteLine(Me.TextBoxImgBurn.Text + "/MODE WRITE /SPEED 2.4X /SRC " + Me.TextBoxIso.Text)

        writer.WriteLine("exit")
        Results1 = reader.ReadToEnd()
        writer.Close()
        reader.Close()
        buildCMDprocess.Close()
        ' This job has no progress bar, sound or dialog; only its output is shown.
        Me.Invoke(Finished1)


    End Sub

    Private Sub UpdateText2()
        Me.TextBoxOutput.Text = Results2
    End Sub

    Private Sub UpdateText1()
        Me.TextBoxOutput.Text = Results1
    End Sub

    ''' <summary>
    ''' Reads a 6-byte ID and a 64-byte title at fixed offsets and returns them through the ByRef
    ''' parameters as ASCII strings. It returns True on success. On a read error it returns False
    ''' and leaves gmID and gmTitle untouched.
    ''' </summary>
    Function Get_Game_Info(ByVal fName As String, ByRef gmID As String, ByRef gmTitle As String, ByVal gmType As String)

        Dim GameID As String = ""
        Dim GameTitle As String = ""
        ' VB array bounds are inclusive, so GameIDDump holds 6 bytes (0 to 5) and GameTitleDump
        ' holds 64.
        Dim GameIDDump(5) As Byte
        Dim GameTitleDump(63) As Byte
        Dim offset1 As Integer, offset2 As Integer

        ' The stream is opened outside the Try, so a failure to open reaches the caller. Every
        ' caller checks File.Exists before calling.
        Dim disc As New FileStream(fName, FileMode.Open, FileAccess.Read)

        ' For "iso" the ID is at byte 0 and the title at 0x20 (32). For "wbfs" both sit 0x200
        ' (512) bytes further in, at 512 and 544. Any other gmType leaves both offsets at 0.
        If gmType = "iso" Then
            offset1 = &H0
            offset2 = &H20
        Else
            If gmType = "wbfs" Then
                offset1 = &H200
                offset2 = &H220
            End If
        End If


        Try
            'Dumping GameID
            disc.Seek(offset1, SeekOrigin.Begin)
            For i = 0 To 5
                ' ReadByte returns -1 at end of file, and -1 does not fit a Byte, so the
                ' conversion throws and the Catch returns False. For example, a 50-byte "iso" file
                ' fails while reading the title, which needs bytes 32 to 95.
                GameIDDump(i) = disc.ReadByte
            Next i
            'Dumping Game Title
            disc.Seek(offset2, SeekOrigin.Begin)
            For i = 0 To 63
                GameTitleDump(i) = disc.ReadByte
            Next i
            disc.Close()

            'Converting Bytes to ASCII
            GameID = System.Text.ASCIIEncoding.ASCII.GetString(GameIDDump)
            ' Padding zero bytes are kept as characters in the string, not trimmed.
            GameTitle = System.Text.ASCIIEncoding.ASCII.GetString(GameTitleDump)
            gmID = GameID
            gmTitle = GameTitle
            Return True
        Catch ex As Exception
            disc.Close()
            Return False
        End Try
    End Function

    Private Sub ButtonBurn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBurn.Click
        ' The burn job gets its own thread but no progress timer.
        Dim mThread As New Threading.Thread(AddressOf CMDAutomate1)
        mThread.Start()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If OpenFileDialogIso.ShowDialog() <> DialogResult.OK Then Return
        Dim file1 As String = OpenFileDialogIso.FileName
        Me.TextBoxIso2.Text = Chr(34) & file1 & Chr(34)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If FolderBrowserDialogWbfs.ShowDialog() <> DialogResult.OK Then Return
        Dim file1 As String = FolderBrowserDialogWbfs.SelectedPath
        ' The selected folder is quoted the same way and becomes the destination argument of the
        ' convert command.
        Me.TextBoxWbfs.Text = Chr(34) & file1 & Chr(34)
    End Sub

    Private Sub CMDAutomate3()

        Dim player As New System.Media.SoundPlayer

        'Variables, declare streams for input/output
        Dim buildCMDprocess As New Process


        'Create new Process start info for cmd
        Dim buildCMDprocessInfo As New ProcessStartInfo

        Dim Settings As String = ""
        ' This builds the switch string from the checked radio buttons in each group box. Each tag
        ' is followed by a space; checked tags "-2" and "-a" give "-2 -a ".
        For Each item In GroupBox5.Controls
            If TypeOf item Is RadioButton Then
                If item.Checked Then
                    ' Here item is typed Object, so Checked and Tag are resolved at run time. The
                    ' TypeOf test keeps other controls out of this check.
                    Settings = Settings & item.Tag.ToString & " "
                End If

            End If
        Next

        Dim Settings2 As String = ""
        For Each item In GroupBox6.Controls
            If TypeOf item Is RadioButton Then
                If item.Checked Then
                    Settings2 = Settings2 & item.Tag.ToString & " "
                End If

            End If
        Next

        buildCMDprocessInfo.FileName = "cmd"
        'Set up standard input, output.
        buildCMDprocessInfo.RedirectStandardInput = True
        buildCMDprocessInfo.RedirectStandardOutput = True
        buildCMDprocessInfo.UseShellExecute = False
        buildCMDprocessInfo.CreateNoWindow = True

        'Assign start info to the process
        buildCMDprocess.StartInfo = buildCMDprocessInfo

        'Start CMD
        buildCMDprocess.Start()
        'Declare cmd workspace.
        Dim reader As StreamReader = buildCMDprocess.StandardOutput
        Dim writer As StreamWriter = buildCMDprocess.StandardInput


        'Type commands to CMD
        writer.WriteLine("Files\wbfs_file -x 1 " + Settings + Settings2 + TextBoxIso2.Text + " convert " + TextBoxWbfs.Text)
        writer.WriteLine("exit")

        Results3 = reader.ReadToEnd()

        writer.Close()
        reader.Close()
        buildCMDprocess.Close()
        Me.Invoke(Finished3)


        Me.Invoke(Sub()
                      Me.ProgressBar2.Value = Me.ProgressBar2.Maximum
                      TimerProgressbar2.Stop()
                  End Sub)
        player.SoundLocation = "Files\complete.wav"
        player.Load()
        player.Play()
        Dim unquotedPath As String = Me.TextBoxIso2.Text.Replace(Chr(34).ToString, String.Empty)
        Me.Invoke(Sub() Me.TextBoxIso2.Text = unquotedPath)

        If Not File.Exists(Me.TextBoxIso2.Text) Then Return
        Dim FileInfo As System.IO.FileInfo
        FileInfo = My.Computer.FileSystem.GetFileInfo(Me.TextBoxIso2.Text)

        Complete.TextBoxSize.Text = FileInfo.Length & " Bytes"

        ' The location shown is the destination folder, while the size and game info come from the
        ' source image, because the output goes into a folder, not a single named file.
        Complete.TextBoxLocation.Text = Me.TextBoxWbfs.Text

        Dim GameID As String = Nothing
        Dim GameTitle As String = Nothing

        Get_Game_Info(Me.TextBoxIso2.Text, GameID, GameTitle, "iso")
        Complete.TextBoxGameid.Text = GameID
        Complete.TextBoxGametitle.Text = GameTitle

        Complete.ShowDialog()

    End Sub

    Private Sub UpdateText3()
        Me.TextBoxWbfsOutput.Text = Results3
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The counter is reset so the second bar restarts from zero.
        Me.teller2 = 0
        TimerProgressbar2.Start()

        Dim mThread As New Threading.Thread(AddressOf CMDAutomate3)
        mThread.Start()
    End Sub

    Private Sub CMDAutomate4()
        Dim player As New System.Media.SoundPlayer

        'Variables, declare streams for input/output
        Dim buildCMDprocess As New Process
        Dim reader As StreamReader
        Dim writer As StreamWriter

        'Create new Process start info for cmd
        Dim buildCMDprocessInfo As New ProcessStartInfo
        buildCMDprocessInfo.FileName = "cmd"

        'Set up standard input, output.
        buildCMDprocessInfo.RedirectStandardInput = True
        buildCMDprocessInfo.RedirectStandardOutput = True
        buildCMDprocessInfo.UseShellExecute = False
        buildCMDprocessInfo.CreateNoWindow = True

        'Assign start info to the process
        buildCMDprocess.StartInfo = buildCMDprocessInfo

        'Start CMD
        buildCMDprocess.Start()
        'Declare cmd workspace.
        reader = buildCMDprocess.StandardOutput
        writer = buildCMDprocess.StandardInput

        'Type commands to CMD
        writer.WriteLine("Files\wbfs_file " + Me.TextBoxWbfs2.Text + " convert " + Me.TextBoxIso3.Text)

        writer.WriteLine("exit")
        Results4 = reader.ReadToEnd()
        writer.Close()
        reader.Close()
        buildCMDprocess.Close()
        Me.Invoke(Finished4)

        Me.Invoke(Sub()
                      Me.ProgressBar3.Value = Me.ProgressBar3.Maximum
                      TimerProgressbar3.Stop()
                  End Sub)
        player.SoundLocation = "Files\complete.wav"
        player.Load()
        player.Play()
        Dim unquotedPath As String = Me.TextBoxIso3.Text.Replace(Chr(34).ToString, String.Empty)
        Me.Invoke(Sub() Me.TextBoxIso3.Text = unquotedPath)

        If Not File.Exists(Me.TextBoxIso3.Text) Then Return
        Dim FileInfo As System.IO.FileInfo
        FileInfo = My.Computer.FileSystem.GetFileInfo(Me.TextBoxIso3.Text)

        Complete.TextBoxSize.Text = FileInfo.Length & " Bytes"

        Complete.TextBoxLocation.Text = Me.TextBoxIso3.Text

        Dim GameID As String = Nothing
        Dim GameTitle As String = Nothing

        ' The "iso" offsets are used because the file checked here is the newly written image.
        Get_Game_Info(Me.TextBoxIso3.Text, GameID, GameTitle, "iso")
        Complete.TextBoxGameid.Text = GameID
        Complete.TextBoxGametitle.Text = GameTitle

        Complete.ShowDialog()

    End Sub

    Private Sub UpdateText4()
        Me.OutputWbfs2.Text = Results4
    End Sub

    Private Sub Convert2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Convert2.Click
        ' The counter is reset so the third bar restarts from zero.
        Me.teller3 = 0
        TimerProgressbar3.Start()

        Dim mThread As New Threading.Thread(AddressOf CMDAutomate4)
        mThread.Start()
    End Sub

    Private Sub BrowseWbfs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseWbfs.Click
        If OpenFileDialogWbfs.ShowDialog() <> DialogResult.OK Then Return
        Dim file1 As String = OpenFileDialogWbfs.FileName
        Me.TextBoxWbfs2.Text = Chr(34) & file1 & Chr(34)
    End Sub

    Private Sub SaveIso2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveIso2.Click
        ' This handler uses SaveFileDialogIso, the same dialog ButtonIso uses, so the dialog keeps
        ' that button's last choice as its starting point.
        If SaveFileDialogIso.ShowDialog() <> DialogResult.OK Then Return
        Dim file1 As String = SaveFileDialogIso.FileName
        Me.TextBoxIso3.Text = Chr(34) & file1 & Chr(34)
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub SearchToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem1.Click
        Help.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        About.ShowDialog()
    End Sub

    Private Sub TimerProgressbar2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerProgressbar2.Tick
        Me.teller2 += 1
        ' Each tick here follows the same pattern as the first timer, using teller2 and
        ' ProgressBar2.
        Me.ProgressBar2.Value = Me.teller2
        If Me.ProgressBar2.Value = Me.ProgressBar2.Maximum Then
            TimerProgressbar2.Stop()
        End If
    End Sub

    Private Sub TimerProgressbar3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerProgressbar3.Tick
        Me.teller3 += 1
        ' Each tick here follows the same pattern as the first timer, using teller3 and
        ' ProgressBar3.
        Me.ProgressBar3.Value = Me.teller3
        If Me.ProgressBar3.Value = Me.ProgressBar3.Maximum Then
            TimerProgressbar3.Stop()
        End If
    End Sub


End Class
