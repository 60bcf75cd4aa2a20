''' <summary>The jobs of fmPromo, started as Sub Main starts it: gINIFile and gCntStr set, then the form shown.</summary>
Public Class fmPromoTests
    ''' <summary>
    ''' Gives "" until the log exists, so polling with Contains works before the first line is
    ''' written.
    ''' </summary>
    Private Shared Function LogText(ByVal psFolder As String) As String
        Dim lvLog = Path.Combine(psFolder, "AP301.log")
        Return If(File.Exists(lvLog), File.ReadAllText(lvLog), "")
    End Function

    ''' <summary>
    ''' The globals are set before the form is built, as Sub Main does; Show and DoEvents let its
    ''' start-up work run before the caller asserts.
    ''' </summary>
    Private Shared Function OpenForm(ByVal psINIFile As String, ByVal psCntStr As String) As fmPromo
        gINIFile = psINIFile
        gCntStr = psCntStr
        Dim lvForm As New fmPromo
        lvForm.Show()
        Application.DoEvents()
        Return lvForm
    End Function

    <Fact>
    Public Sub StartWritesTheStartupParameterToTheLog()
        Dim lvFolder = AppDomain.CurrentDomain.BaseDirectory
        Dim lvParam = "Server=localhost;Database=" & Guid.NewGuid().ToString("N")
        ' The unique database name keeps older runs' lines in the shared log from matching; the
        ' loop polls every 200 ms for up to 30 s, and Kill in Finally ends the process whether or
        ' not the line appeared.
        Using lvProcess = Process.Start(Path.Combine(lvFolder, "AP301.exe"), lvParam)
            Try
                Dim lvUntil = Now.AddSeconds(30)
                Do Until LogText(lvFolder).Contains("啟動參數:" & lvParam) OrElse Now > lvUntil
                    Threading.Thread.Sleep(200)
                Loop
                Assert.Contains("啟動參數:" & lvParam, LogText(lvFolder))
            Finally
                lvProcess.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub StartupLogShowsTheINIFileAndParameters()
        Dim lvParam = "Server=localhost;Database=" & Guid.NewGuid().ToString("N")
        ' No INI file exists under the temp "none" folder, so _T leaves every caption unchanged;
        ' Rows of 3 is the header plus the two log rows.
        Using lvForm = OpenForm(Path.Combine(Path.GetTempPath(), "none", "AP301.ini"), lvParam)
            Dim fg = lvForm.fgList
            Assert.Equal({" Time", " Type", " Message"}, {fg.Item(0, 0), fg.Item(0, 1), fg.Item(0, 2)})
            Assert.Equal(3, fg.Rows)
            Assert.Equal({"INI File", gINIFile}, {fg.Item(1, 1), fg.Item(1, 2)})
            Assert.Equal({"啟動參數", lvParam}, {fg.Item(2, 1), fg.Item(2, 2)})
            Assert.Equal({180, 120}, {fg.ColWidth(0), fg.ColWidth(1)})
            Assert.Contains("INI File:" & gINIFile, LogText(Application.StartupPath))
            Assert.Contains("啟動參數:" & lvParam, LogText(Application.StartupPath))
        End Using
    End Sub

    <Fact>
    Public Sub CaptionsComeFromTheFormAndTheINIFile()
        Using lvForm = OpenForm(Path.Combine(Path.GetTempPath(), "none", "AP301.ini"), "")
            Assert.Equal("促銷資料維護作業", lvForm.Text)
            Assert.Equal(Format(Now, "yyyy-MM-dd"), lvForm.lblDate.Text)
            Assert.True(lvForm.lblProgID.Visible)
            Assert.Equal("設定", lvForm.pag2.Text)
        End Using

        Dim lvINIFile = Path.GetTempFileName()
        ' "作業=Other" lies outside [Caption], so pag1 keeps its text, and _T trims the key, so "設定
        ' = Settings" still matches.
        File.WriteAllLines(lvINIFile, {"[Other]", "作業=Other", "[Caption]", "設定 = Settings"})
        Using lvForm = OpenForm(lvINIFile, "")
            Assert.Equal("Settings", lvForm.pag2.Text)
            Assert.Equal("作業", lvForm.pag1.Text)
        End Using
        File.Delete(lvINIFile)
    End Sub

    <Fact>
    Public Sub ClockShowsTheTimeAfterATick()
        ' An empty path fails File.Exists, so no caption is translated; lblMode reads "lblMode"
        ' until the first tick, which is waited for up to 5 s.
        Using lvForm = OpenForm("", "")
            Dim lvUntil = Now.AddSeconds(5)
            Do While lvForm.lblMode.Text = "lblMode" AndAlso Now < lvUntil
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            Loop
            Assert.Matches("^\d\d:\d\d:\d\d$", lvForm.lblMode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ErrorProcLogsTheFailingStep()
        Dim lvDescription = "test error " & Guid.NewGuid().ToString("N")
        On Error GoTo Failed
        Err.Raise(5, , lvDescription)
        On Error GoTo 0
        Assert.Contains("cmdTest Error 5: " & lvDescription, LogText(Application.StartupPath))
        Exit Sub

Failed:
        ErrorProc("cmdTest")
        ' Resume Next returns to the line after Err.Raise, which turns error handling off before
        ' the assertion reads the log line that ErrorProc wrote.
        Resume Next
    End Sub
End Class
