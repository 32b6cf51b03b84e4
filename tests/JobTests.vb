Imports System.Threading

''' <summary>
''' Runs each job through Form1 as the program joins it, in the environment that ./start makes:
''' the working directory is the test's output folder, whose Files\ holds the stand-ins and the
''' sound, and stubs\ is on PATH.
''' </summary>
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own randomly named temp folder, created in the constructor and deleted
    ''' recursively in Dispose.
    ''' </summary>
    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test drives a fresh window.
    ''' </summary>
    Private ReadOnly form As New Form1

    Public Sub New()
        Directory.CreateDirectory(work)
        ' The base directory holds Files\ with the unscrambler, so ShowForm expects no FileError
        ' unless a test points the working directory elsewhere first.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form is disposed before the folder is deleted.
        form.Dispose()
        Directory.Delete(work, True)
    End Sub

    <Fact>
    Public Sub StartShowsFileErrorFirstWhenTheUnscramblerIsMissing()
        ' The scratch folder has no Files\, so showing the form must raise FileError before the
        ' window is usable.
        Environment.CurrentDirectory = work
        Assert.NotNull(DialogShownBy(AddressOf form.Show, "FileError"))
        ' After FileError is closed, the window is still shown and fully set up.
        Assert.True(form.Visible)
        Assert.Equal("Wii Unscrambler GUI", form.Text)
        Assert.NotNull(form.PictureBox1.Image)
        Assert.NotNull(form.Icon)
    End Sub

    <Fact>
    Public Sub FileExitClosesTheWindow()
        ShowForm()
        form.ExitToolStripMenuItem1.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpDialog()
        ShowForm()
        Assert.NotNull(DialogShownBy(AddressOf form.SearchToolStripMenuItem1.PerformClick, "Help"))
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutDialog()
        ShowForm()
        Assert.NotNull(DialogShownBy(AddressOf form.AboutToolStripMenuItem1.PerformClick, "About"))
    End Sub

    <Fact>
    Public Sub UnscrambleWritesTheIsoAndReportsIt()
        ' Both values are unquoted paths; the text boxes below get them wrapped in double quotes.
        Dim wii = Path.Combine(work, "game.wii"), iso = Path.Combine(work, "game.iso")
        ' Two recorded sectors: 12 bytes before and 4 after the 2048 data bytes of each.
        Dim recorded As New MemoryStream
        ' The first sector carries the header and the second is all zeros, so the .wii file is 2 ×
        ' (12 + 2048 + 4) = 4128 bytes and should unscramble to 2 × 2048 = 4096.
        For Each sector In {DiscHeader(2048), New Byte(2047) {}}
            recorded.Write(New Byte(11) {}, 0, 12)
            recorded.Write(sector, 0, 2048)
            recorded.Write(New Byte(3) {}, 0, 4)
        Next
        File.WriteAllBytes(wii, recorded.ToArray())
        ShowForm()
        form.TextBoxWii.Text = Chr(34) & wii & Chr(34)
        form.TextBoxIso.Text = Chr(34) & iso & Chr(34)
        form.ButtonUnscramble.PerformClick()

        ' Here the reported location is the unquoted ISO path, while the WBFS test below expects
        ' the quoted folder as typed.
        Assert.Equal({"4096 Bytes", iso, "RTEST1", "Test Game"}, CompleteDialog())
        Assert.Equal(DiscHeader(2048), File.ReadAllBytes(iso).Take(2048))
        Assert.Contains("wrote 2 sectors", form.TextBoxOutput.Text)
        Assert.Equal(100, form.ProgressBar1.Value)
    End Sub

    <Fact>
    Public Sub BurnShowsTheBurnersReport()
        Dim iso = Path.Combine(work, "game.iso")
        File.WriteAllBytes(iso, DiscHeader(4096))
        ShowForm()
        form.TabControl1.SelectedTab = form.TabPage2
        ' Four levels up from the base directory reaches the folder that holds stubs\.
        form.TextBoxImgBurn.Text = Chr(34) & Path.GetFullPath("../../../../stubs/ImgBurn.exe") & Chr(34)
        form.TextBoxIso.Text = Chr(34) & iso & Chr(34)
        form.ButtonBurn.PerformClick()

        ' The burner's output arrives while the job runs, so the test pumps messages until the
        ' size line appears.
        WaitUntil(Function() form.TextBoxOutput.Text.Contains("Image size: 4096 bytes"))
    End Sub

    <Fact>
    Public Sub ConvertIsoToWbfsFollowsTheChosenOptions()
        Dim iso = WriteIso(), folder = Directory.CreateDirectory(Path.Combine(work, "wbfs")).FullName
        ShowForm()
        form.TabControl2.SelectedTab = form.TabPage4
        form.TextBoxIso2.Text = Chr(34) & iso & Chr(34)
        form.TextBoxWbfs.Text = Chr(34) & folder & Chr(34)
        ' The two options checked here are expected to give the raw copy that the output reports
        ' as COPY/RAW.
        form.RadioButton6.Checked = True
        form.RadioButton5.Checked = True
        form.Button5.PerformClick()

        ' 1048576 is the length WriteIso sets.
        Assert.Equal({"1048576 Bytes", Chr(34) & folder & Chr(34), "RTEST1", "Test Game"}, CompleteDialog())
        Assert.True(File.Exists(Path.Combine(folder, "game.wbfs")))
        Assert.Contains("COPY/RAW", form.TextBoxWbfsOutput.Text)
        Assert.Equal(100, form.ProgressBar2.Value)
    End Sub

    <Fact>
    Public Sub ConvertWbfsToIsoWritesTheIso()
        Dim wbfs = Path.Combine(work, "game.wbfs"), iso = Path.Combine(work, "back.iso")
        ' Builds the input with the wit found on PATH and waits for it to exit before the form
        ' starts.
        Process.Start("wit", "copy --wbfs """ & WriteIso() & """ """ & wbfs & """").WaitForExit()
        ShowForm()
        form.TabControl2.SelectedTab = form.TabPage4
        form.TabControl3.SelectedTab = form.TabPage6
        form.TextBoxWbfs2.Text = Chr(34) & wbfs & Chr(34)
        form.TextBoxIso3.Text = Chr(34) & iso & Chr(34)
        form.Convert2.PerformClick()

        Dim shown = CompleteDialog()
        ' The expected size comes from the file the job wrote, because the test does not fix the
        ' output length.
        Assert.Equal({New FileInfo(iso).Length & " Bytes", iso, "RTEST1", "Test Game"}, shown)
        Assert.Contains("ISO:" & iso, form.OutputWbfs2.Text)
        Assert.Equal(100, form.ProgressBar3.Value)
    End Sub

    <Fact>
    Public Sub GameInfoIsReadAtTheIsoAndWbfsOffsets()
        Dim disc = Path.Combine(work, "disc")
        ' &H25F as the upper bound gives 608 bytes: the ISO header sits at 0, and the WBFS ID and
        ' title sit at &H200 and &H220.
        Dim bytes = New Byte(&H25F) {}
        DiscHeader(&H60).CopyTo(bytes, 0)
        Text.Encoding.ASCII.GetBytes("RWBFS1").CopyTo(bytes, &H200)
        Text.Encoding.ASCII.GetBytes("Wbfs Game").CopyTo(bytes, &H220)
        File.WriteAllBytes(disc, bytes)
        Dim id As String = Nothing, title As String = Nothing

        Assert.True(form.Get_Game_Info(disc, id, title, "iso"))
        ' Titles come back padded with NULs, so they are trimmed before comparing.
        Assert.Equal({"RTEST1", "Test Game"}, {id, title.TrimEnd(Chr(0))})
        Assert.True(form.Get_Game_Info(disc, id, title, "wbfs"))
        Assert.Equal({"RWBFS1", "Wbfs Game"}, {id, title.TrimEnd(Chr(0))})
        ' A 95-byte file, one byte under the &H60 header written above, must make the iso read
        ' fail.
        File.WriteAllBytes(disc, DiscHeader(&H5F))
        Assert.False(form.Get_Game_Info(disc, id, title, "iso"))
    End Sub

    ''' <summary>A disc header: game ID at 0, the Wii magic at &H18 and the title at &H20.</summary>
    Private Shared Function DiscHeader(ByVal size As Integer) As Byte()
        ' The title ends at &H20 + 9 = &H29, so a size below 41 makes CopyTo throw.
        Dim header = New Byte(size - 1) {}
        Text.Encoding.ASCII.GetBytes("RTEST1").CopyTo(header, 0)
        Dim magic As Byte() = {&H5D, &H1C, &H9E, &HA3}
        magic.CopyTo(header, &H18)
        Text.Encoding.ASCII.GetBytes("Test Game").CopyTo(header, &H20)
        Return header
    End Function

    ''' <summary>Writes a sparse 1 MB .iso that holds only a disc header.</summary>
    Private Function WriteIso() As String
        Dim iso = Path.Combine(work, "game.iso")
        Using stream = File.Create(iso)
            stream.Write(DiscHeader(2048), 0, 2048)
            ' Growing the file after the header leaves the rest of the 1 MB as zeros.
            stream.SetLength(1048576)
        End Using
        Return iso
    End Function

    ''' <summary>Shows the window as the program does, where Files\unscrambler.exe is found.</summary>
    Private Sub ShowForm()
        ' Null means no FileError appeared while the form was shown.
        Assert.Null(DialogShownBy(AddressOf form.Show, "FileError"))
    End Sub

    ''' <summary>Runs an action that may show a modal dialog, closes the dialog, and returns it.</summary>
    Private Shared Function DialogShownBy(ByVal action As Action, ByVal name As String) As Form
        Dim shown As Form = Nothing
        ' A Windows Forms timer ticks on the UI thread only while messages are pumped, which the
        ' modal loop of a dialog does, so it can close the dialog that keeps action from
        ' returning.
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' If no dialog ever opens, shown stays Nothing and the caller
                                   ' can assert its absence.
                                   shown = Application.OpenForms(name)
                                   If shown IsNot Nothing Then shown.Close()
                               End Sub
        timer.Start()
        action()
        ' Disposing the timer stops further ticks before the next test.
        timer.Dispose()
        Return shown
    End Function

    ''' <summary>Handles the window's messages until the condition holds, for a minute at most.</summary>
    Private Shared Sub WaitUntil(ByVal condition As Func(Of Boolean))
        Dim deadline = Date.Now.AddMinutes(1)
        Do Until condition()
            ' After one minute the test fails instead of hanging.
            Assert.True(Date.Now < deadline, "timed out")
            ' Pumping messages lets the job update the window and show its Complete dialog.
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Waits for the job's Complete dialog, closes it, and returns its four fields.</summary>
    Private Shared Function CompleteDialog() As String()
        Dim dialog As Complete = Nothing
        WaitUntil(Function()
                      dialog = Application.OpenForms("Complete")
                      ' The form may be registered before it is shown, so the test waits until it
                      ' is visible.
                      Return dialog IsNot Nothing AndAlso dialog.Visible
                  End Function)
        ' The fields are read before the dialog is closed.
        Dim shown = {dialog.TextBoxSize.Text, dialog.TextBoxLocation.Text, dialog.TextBoxGameid.Text,
                     dialog.TextBoxGametitle.Text.TrimEnd(Chr(0))}
        ' Invoke runs Close on the thread that owns the dialog's handle, which need not be the
        ' test thread.
        dialog.Invoke(New MethodInvoker(AddressOf dialog.Close))
        Return shown
    End Function
End Class
