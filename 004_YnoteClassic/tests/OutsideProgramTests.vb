''' <summary>
''' Menu items that hand work to programs outside Ynote Classic, here the stand-ins from stubs/.
''' </summary>
Public Class OutsideProgramTests
    ''' <summary>
    ''' This is the same default instance that MainWindowTests drives, so both classes share its
    ''' state.
    ''' </summary>
    Private ReadOnly main As Form1 = Global.My.MyProject.Forms.Form1

    Public Sub New()
        ' Some tests here move to the temporary folder, so the directory is reset before each
        ' test.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        main.Show()
    End Sub

    ''' <summary>The processes whose command line names the given program.</summary>
    Private Shared Function Running(ByVal program As String) As List(Of Process)
        Dim found As New List(Of Process)
        For Each candidate As Process In Process.GetProcesses()
            Try
                ' Reading /proc ties this to Linux; a process that exits between listing and
                ' reading raises an IOException and is skipped.
                If IO.File.ReadAllText("/proc/" & candidate.Id & "/cmdline").Contains(program) Then found.Add(candidate)
            Catch ex As IO.IOException
            End Try
        Next
        Return found
    End Function

    Private Shared Function StartedBy(ByVal item As ToolStripMenuItem, ByVal program As String) As Integer
        item.PerformClick()
        Dim waited As Integer = 0
        ' Polls every 100 ms for up to 5000 ms for the first matching process to appear.
        Do While Running(program).Count = 0 AndAlso waited < 5000
            Threading.Thread.Sleep(100)
            waited += 100
        Loop
        ' The extra second gives a second launch time to show up, so the count can catch more than
        ' one process; all matches are then killed so none is left for the next check.
        Threading.Thread.Sleep(1000)
        Dim started As List(Of Process) = Running(program)
        For Each one As Process In started
            one.Kill()
        Next
        Return started.Count
    End Function

    <Fact>
    Public Sub SSTranslatorStartsTheTranslateProgram()
        Assert.Equal(1, StartedBy(main.SSTranslatorToolStripMenuItem, "Translate\SS Translate.exe"))
        ' Also from another working directory, as when a document elsewhere is opened with Ynote.
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Assert.Equal(1, StartedBy(main.SSTranslatorToolStripMenuItem, "Translate\SS Translate.exe"))
    End Sub

    <Fact>
    Public Sub CalculatorStartsOneCalculatorProgram()
        Assert.Equal(1, StartedBy(main.MicrosoftCalculatorToolStripMenuItem, "CAL\calc.exe"))
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Assert.Equal(1, StartedBy(main.MicrosoftCalculatorToolStripMenuItem, "CAL\calc.exe"))
    End Sub

    <Fact>
    Public Sub TextToSpeechSpeaksTheDocumentIntoTheWavFile()
        Dim wav As String = IO.Path.Combine(IO.Path.GetTempPath(), "ynote speech test.wav")
        IO.File.Delete(wav)
        ' SpVoice.Speak reads this variable and writes the speech to the file; Speak waits for the
        ' speaker to exit, so the file is complete when the click returns.
        Environment.SetEnvironmentVariable("YNOTE_SPEECH_WAV", wav)
        Try
            main.TextBox1.Text = "Hello from Ynote"
            main.TextToSpeechToolStripMenuItem.PerformClick()
        Finally
            ' Clearing in Finally keeps later speech out of the file even if the click throws.
            Environment.SetEnvironmentVariable("YNOTE_SPEECH_WAV", Nothing)
        End Try
        ' More than 1000 bytes means more than an empty WAV header was written.
        Assert.True(New IO.FileInfo(wav).Length > 1000)
    End Sub
End Class
