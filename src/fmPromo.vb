''' <summary>
''' A form that, on load, builds a three-column log grid, records the INI file and startup
''' parameters in it, starts a one-second clock display and localizes its captions. writeFG appends
''' one timestamped row to the grid and passes the same entry to WriteLog, or clears the grid when
''' given "-" for both arguments. Each handler sends errors to ErrorProc and resumes at the next
''' statement. ToolTip1 is created in initForm and reused by lblProgID_Click.
''' </summary>
Public Class fmPromo

    Private ToolTip1 As ToolTip

    Private Sub initForm()
        On Error GoTo initForm_Error   '所有錯誤交給 ErrorProc 處理

        'Init
        Me.C1SizerLight1.Enabled = False
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        DoEvents()

        '顯示 Build Date
        ToolTip1 = New ToolTip(Me.components)
        ToolTip1.SetToolTip(lblProgID, App.UpdateDate)

        'Write Log
        fgList.Rows = 1
        fgList.Cols = 3
        fgList.Item(0, 0) = " Time"
        fgList.Item(0, 1) = " Type"
        fgList.Item(0, 2) = " Message"

        fgList.ColWidth(0) = 180
        fgList.ColWidth(1) = 120
        fgList.ColWidth(2) = 420

        writeFG("INI File", gINIFile)
        writeFG(bmBase._T("啟動參數", ""), gCntStr)

        'Init Timer Control
        Timer1.Interval = 1000
        Timer1.Enabled = True

        'Init Caption
        Call initCaption(Me, False)

        pag1.Text = _T("作業", "")
        pag2.Text = _T("設定", "")

        Me.Cursor = System.Windows.Forms.Cursors.Default
        DoEvents()
        Me.C1SizerLight1.Enabled = True

        Exit Sub

initForm_Error:
        Call ErrorProc("initForm")
        ' Resume Next lets setup continue after a failed step, so the cursor is still restored and
        ' the sizer re-enabled.
        Resume Next
    End Sub

    Private Sub writeFG(ByVal psType As String, ByVal psMessage As String)
        On Error GoTo writeFG_Error
        Dim lvRowItem As String

        '如果是 Init LOG
        If psType = "-" And psMessage = "-" Then
            fgList.Rows = 1
            Exit Sub
        End If

        ' The tab-separated fields fill the Time, Type and Message columns in order.
        lvRowItem = Format(Now(), "yyyy-MM-dd HH:mm:ss") & vbTab & psType & vbTab & psMessage
        fgList.AddItem(lvRowItem)

        'Write Log
        Call WriteLog(psType & ":" & psMessage) '2011/03/22, 因為Visual FlexGrid AddItem字串先轉成CString,所以catch message如果有%會error

        Exit Sub

writeFG_Error:
        Call ErrorProc("writeFG")
        Resume Next
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        End
    End Sub

    Private Sub fmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        initForm()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblMode.Text = Format(Now(), "HH:mm:ss")
    End Sub

    Private Sub cmdViewLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo cmdViewLog_Click_Error
        Dim lvCmd As String

        lvCmd = System.Windows.Forms.Application.StartupPath

        Exit Sub

cmdViewLog_Click_Error:
        Call ErrorProc("cmdViewLog_Click")
        Resume Next
    End Sub


    Private Sub lblProgID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblProgID.Click
        On Error GoTo lblProgID_Click_Error
        Dim lvFileLocation As String
        Dim lvFileName As String
        Dim lvFileInfo As System.IO.FileInfo

        lvFileLocation = System.Windows.Forms.Application.StartupPath
        lvFileName = System.IO.Path.GetFileName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        lvFileInfo = My.Computer.FileSystem.GetFileInfo(lvFileLocation & "\" & lvFileName)

        ' This replaces the UpdateDate tooltip set in initForm with the executable's file creation
        ' time.
        ToolTip1.SetToolTip(lblProgID, lvFileInfo.CreationTime)

        Exit Sub

lblProgID_Click_Error:
        Call ErrorProc("lblProgID_Click")
        Resume Next
    End Sub
End Class
