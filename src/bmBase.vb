Module bmBase
    Public gINIFile As String   '程式的 INI 檔
    Public gCntStr As String    '啟動參數

    Sub Main()
        gINIFile = IO.Path.Combine(Application.StartupPath, "AP301.ini")
        gCntStr = Command()
        Application.Run(New fmPromo)
    End Sub

    ''' <summary>
    ''' A caption's text for the screen: key psText of the INI file's section psSection ([Caption] where
    ''' that is ""); psText itself where the INI file or the entry is missing.
    ''' </summary>
    Public Function _T(ByVal psText As String, ByVal psSection As String) As String
        Dim lvSection As String = ""

        If psSection = "" Then psSection = "Caption"
        If Not IO.File.Exists(gINIFile) Then Return psText

        For Each lvLine As String In IO.File.ReadAllLines(gINIFile)
            lvLine = lvLine.Trim()
            If lvLine.StartsWith("[") Then
                lvSection = lvLine.Trim("["c, "]"c)
            ElseIf String.Compare(lvSection, psSection, True) = 0 AndAlso lvLine.Contains("=") Then
                If lvLine.Split("="c)(0).Trim() = psText Then Return lvLine.Substring(lvLine.IndexOf("="c) + 1).Trim()
            End If
        Next
        Return psText
    End Function

    ''' <summary>
    ''' The window's caption becomes the title label's text, lblDate shows today and lblProgID is shown.
    ''' With pbTranslate, every control's caption goes through _T first.
    ''' </summary>
    Public Sub initCaption(ByVal pForm As Form, ByVal pbTranslate As Boolean)
        If pbTranslate Then
            Dim lvQueue As New Queue(Of Control)(pForm.Controls.Cast(Of Control))
            Do While lvQueue.Count > 0
                Dim lvCtl As Control = lvQueue.Dequeue()
                lvCtl.Text = _T(lvCtl.Text, "")
                For Each lvChild As Control In lvCtl.Controls
                    lvQueue.Enqueue(lvChild)
                Next
            Loop
        End If

        For Each lvCtl As Control In pForm.Controls.Find("lblTitle", True)
            pForm.Text = lvCtl.Text
        Next
        For Each lvCtl As Control In pForm.Controls.Find("lblDate", True)
            lvCtl.Text = Format(Now(), "yyyy-MM-dd")
        Next
        For Each lvCtl As Control In pForm.Controls.Find("lblProgID", True)
            lvCtl.Visible = True
        Next
    End Sub

    ''' <summary>Appends the date and time and psMessage, as a line, to AP301.log beside the executable.</summary>
    Public Sub WriteLog(ByVal psMessage As String)
        IO.File.AppendAllText(IO.Path.Combine(Application.StartupPath, "AP301.log"),
                              Format(Now(), "yyyy-MM-dd HH:mm:ss") & " " & psMessage & vbCrLf)
    End Sub

    ''' <summary>Logs the failing procedure and the error in Err; the caller goes on with Resume Next.</summary>
    Public Sub ErrorProc(ByVal psProcName As String)
        WriteLog(psProcName & " Error " & Err.Number & ": " & Err.Description)
    End Sub

    Public Sub DoEvents()
        Application.DoEvents()
    End Sub
End Module
