<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmPromo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmPromo))
        Me.pnlBottom = New System.Windows.Forms.Panel()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblProgID = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlelaCBar = New System.Windows.Forms.Panel()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdExec = New System.Windows.Forms.Button()
        Me.cmdBrowse = New System.Windows.Forms.Button()
        Me.cmdQueryALL = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.cmdUpdate = New System.Windows.Forms.Button()
        Me.cmdQuery = New System.Windows.Forms.Button()
        Me.cmdAddnew = New System.Windows.Forms.Button()
        Me.tabPage = New System.Windows.Forms.TabControl()
        Me.pag1 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtRNo = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtUserID = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtRemark = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtStoreID = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtMatchQty = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPriceCode = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPromoType = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCheckGroup = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCheckItem = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPDateE = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMatchItem = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMatchGroup = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPDateB = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPromoName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pag2 = New System.Windows.Forms.TabPage()
        Me.fgList = New C1.Win.C1FlexGrid.Classic.C1FlexGridClassic()
        Me.pag3 = New System.Windows.Forms.TabPage()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.fgCheck = New C1.Win.C1FlexGrid.Classic.C1FlexGridClassic()
        Me.cmdExportData = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdPrevious = New System.Windows.Forms.Button()
        Me.cmdFirst = New System.Windows.Forms.Button()
        Me.cmdLast = New System.Windows.Forms.Button()
        Me.pnlBottom.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlelaCBar.SuspendLayout()
        Me.tabPage.SuspendLayout()
        Me.pag1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pag2.SuspendLayout()
        CType(Me.fgList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pag3.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBottom
        '
        Me.pnlBottom.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.pnlBottom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBottom.Controls.Add(Me.lblMsg)
        Me.pnlBottom.Controls.Add(Me.lblMode)
        Me.pnlBottom.Controls.Add(Me.cmdExit)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 529)
        Me.pnlBottom.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(792, 41)
        Me.pnlBottom.TabIndex = 1
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMsg.Font = New System.Drawing.Font("新細明體", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMsg.Location = New System.Drawing.Point(200, 3)
        Me.lblMsg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(400, 35)
        Me.lblMsg.TabIndex = 12
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMode
        '
        Me.lblMode.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblMode.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.Location = New System.Drawing.Point(9, 9)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(146, 26)
        Me.lblMode.TabIndex = 11
        Me.lblMode.Text = "lblMode"
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(680, 1)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(108, 35)
        Me.cmdExit.TabIndex = 10
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlTop.Controls.Add(Me.lblDate)
        Me.pnlTop.Controls.Add(Me.lblProgID)
        Me.pnlTop.Controls.Add(Me.lblTitle)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(792, 40)
        Me.pnlTop.TabIndex = 2
        '
        'lblDate
        '
        Me.lblDate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblDate.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(643, 6)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(146, 26)
        Me.lblDate.TabIndex = 2
        Me.lblDate.Text = "2014-09-11"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProgID
        '
        Me.lblProgID.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblProgID.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgID.Location = New System.Drawing.Point(12, 9)
        Me.lblProgID.Name = "lblProgID"
        Me.lblProgID.Size = New System.Drawing.Size(110, 26)
        Me.lblProgID.TabIndex = 1
        Me.lblProgID.Text = "fmPromo"
        Me.lblProgID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProgID.Visible = False
        '
        'lblTitle
        '
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle.Font = New System.Drawing.Font("新細明體", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle.Location = New System.Drawing.Point(250, 1)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(300, 35)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "促銷資料維護作業"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.SystemColors.Control
        Me.pnlMain.Controls.Add(Me.pnlelaCBar)
        Me.pnlMain.Controls.Add(Me.tabPage)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 40)
        Me.pnlMain.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(792, 530)
        Me.pnlMain.TabIndex = 3
        '
        'pnlelaCBar
        '
        Me.pnlelaCBar.BackColor = System.Drawing.SystemColors.Control
        Me.pnlelaCBar.Controls.Add(Me.cmdFirst)
        Me.pnlelaCBar.Controls.Add(Me.cmdLast)
        Me.pnlelaCBar.Controls.Add(Me.cmdPrevious)
        Me.pnlelaCBar.Controls.Add(Me.cmdNext)
        Me.pnlelaCBar.Controls.Add(Me.cmdCancel)
        Me.pnlelaCBar.Controls.Add(Me.cmdExec)
        Me.pnlelaCBar.Controls.Add(Me.cmdBrowse)
        Me.pnlelaCBar.Controls.Add(Me.cmdQueryALL)
        Me.pnlelaCBar.Controls.Add(Me.cmdDelete)
        Me.pnlelaCBar.Controls.Add(Me.cmdUpdate)
        Me.pnlelaCBar.Controls.Add(Me.cmdQuery)
        Me.pnlelaCBar.Controls.Add(Me.cmdAddnew)
        Me.pnlelaCBar.Location = New System.Drawing.Point(700, 44)
        Me.pnlelaCBar.Name = "pnlelaCBar"
        Me.pnlelaCBar.Size = New System.Drawing.Size(92, 447)
        Me.pnlelaCBar.TabIndex = 2
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("新細明體", 11.0!)
        Me.cmdCancel.Location = New System.Drawing.Point(2, 392)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(86, 42)
        Me.cmdCancel.TabIndex = 8
        Me.cmdCancel.Text = "&X取消"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdExec
        '
        Me.cmdExec.Font = New System.Drawing.Font("新細明體", 11.0!)
        Me.cmdExec.Location = New System.Drawing.Point(2, 349)
        Me.cmdExec.Name = "cmdExec"
        Me.cmdExec.Size = New System.Drawing.Size(86, 42)
        Me.cmdExec.TabIndex = 7
        Me.cmdExec.Text = "&Y確認"
        Me.cmdExec.UseVisualStyleBackColor = True
        '
        'cmdBrowse
        '
        Me.cmdBrowse.Font = New System.Drawing.Font("新細明體", 11.0!)
        Me.cmdBrowse.Location = New System.Drawing.Point(2, 242)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(86, 42)
        Me.cmdBrowse.TabIndex = 6
        Me.cmdBrowse.Text = "&B瀏覽"
        Me.cmdBrowse.UseVisualStyleBackColor = True
        '
        'cmdQueryALL
        '
        Me.cmdQueryALL.Font = New System.Drawing.Font("新細明體", 11.0!)
        Me.cmdQueryALL.Location = New System.Drawing.Point(2, 194)
        Me.cmdQueryALL.Name = "cmdQueryALL"
        Me.cmdQueryALL.Size = New System.Drawing.Size(86, 42)
        Me.cmdQueryALL.TabIndex = 5
        Me.cmdQueryALL.Text = "全部促銷"
        Me.cmdQueryALL.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Font = New System.Drawing.Font("新細明體", 11.0!)
        Me.cmdDelete.Location = New System.Drawing.Point(3, 133)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(86, 42)
        Me.cmdDelete.TabIndex = 3
        Me.cmdDelete.Text = "&D刪除"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Font = New System.Drawing.Font("新細明體", 11.0!)
        Me.cmdUpdate.Location = New System.Drawing.Point(3, 90)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(86, 42)
        Me.cmdUpdate.TabIndex = 2
        Me.cmdUpdate.Text = "&U修正"
        Me.cmdUpdate.UseVisualStyleBackColor = True
        '
        'cmdQuery
        '
        Me.cmdQuery.Font = New System.Drawing.Font("新細明體", 11.0!)
        Me.cmdQuery.Location = New System.Drawing.Point(3, 47)
        Me.cmdQuery.Name = "cmdQuery"
        Me.cmdQuery.Size = New System.Drawing.Size(86, 42)
        Me.cmdQuery.TabIndex = 1
        Me.cmdQuery.Text = "&Q查詢"
        Me.cmdQuery.UseVisualStyleBackColor = True
        '
        'cmdAddnew
        '
        Me.cmdAddnew.Font = New System.Drawing.Font("新細明體", 11.0!)
        Me.cmdAddnew.Location = New System.Drawing.Point(2, 4)
        Me.cmdAddnew.Name = "cmdAddnew"
        Me.cmdAddnew.Size = New System.Drawing.Size(86, 42)
        Me.cmdAddnew.TabIndex = 0
        Me.cmdAddnew.Text = "&A新增"
        Me.cmdAddnew.UseVisualStyleBackColor = True
        '
        'tabPage
        '
        Me.tabPage.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tabPage.Controls.Add(Me.pag1)
        Me.tabPage.Controls.Add(Me.pag2)
        Me.tabPage.Controls.Add(Me.pag3)
        Me.tabPage.Font = New System.Drawing.Font("新細明體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.tabPage.ItemSize = New System.Drawing.Size(100, 36)
        Me.tabPage.Location = New System.Drawing.Point(13, 0)
        Me.tabPage.Name = "tabPage"
        Me.tabPage.Padding = New System.Drawing.Point(12, 3)
        Me.tabPage.SelectedIndex = 0
        Me.tabPage.Size = New System.Drawing.Size(684, 491)
        Me.tabPage.TabIndex = 0
        '
        'pag1
        '
        Me.pag1.Controls.Add(Me.Panel1)
        Me.pag1.Location = New System.Drawing.Point(4, 40)
        Me.pag1.Name = "pag1"
        Me.pag1.Padding = New System.Windows.Forms.Padding(3)
        Me.pag1.Size = New System.Drawing.Size(676, 447)
        Me.pag1.TabIndex = 0
        Me.pag1.Text = "資料視窗"
        Me.pag1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtRNo)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txtUserID)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtRemark)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txtStoreID)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtMatchQty)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtPriceCode)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtPromoType)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtCheckGroup)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtCheckItem)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtPDateE)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtMatchItem)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtMatchGroup)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtPDateB)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtPromoName)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(-7, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(687, 437)
        Me.Panel1.TabIndex = 0
        '
        'txtRNo
        '
        Me.txtRNo.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtRNo.Location = New System.Drawing.Point(530, 399)
        Me.txtRNo.Name = "txtRNo"
        Me.txtRNo.Size = New System.Drawing.Size(134, 29)
        Me.txtRNo.TabIndex = 27
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label14.Location = New System.Drawing.Point(439, 402)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 19)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "記錄序號"
        '
        'txtUserID
        '
        Me.txtUserID.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtUserID.Location = New System.Drawing.Point(96, 392)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.Size = New System.Drawing.Size(134, 29)
        Me.txtUserID.TabIndex = 25
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label13.Location = New System.Drawing.Point(13, 395)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 19)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "人員代碼"
        '
        'txtRemark
        '
        Me.txtRemark.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtRemark.Location = New System.Drawing.Point(96, 341)
        Me.txtRemark.Name = "txtRemark"
        Me.txtRemark.Size = New System.Drawing.Size(505, 29)
        Me.txtRemark.TabIndex = 23
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label12.Location = New System.Drawing.Point(51, 344)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 19)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "備註"
        '
        'txtStoreID
        '
        Me.txtStoreID.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtStoreID.Location = New System.Drawing.Point(361, 293)
        Me.txtStoreID.Name = "txtStoreID"
        Me.txtStoreID.Size = New System.Drawing.Size(134, 29)
        Me.txtStoreID.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label10.Location = New System.Drawing.Point(281, 296)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 19)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "適用分店"
        '
        'txtMatchQty
        '
        Me.txtMatchQty.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtMatchQty.Location = New System.Drawing.Point(96, 293)
        Me.txtMatchQty.Name = "txtMatchQty"
        Me.txtMatchQty.Size = New System.Drawing.Size(134, 29)
        Me.txtMatchQty.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label11.Location = New System.Drawing.Point(13, 296)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 19)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "核對數量"
        '
        'txtPriceCode
        '
        Me.txtPriceCode.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtPriceCode.Location = New System.Drawing.Point(361, 239)
        Me.txtPriceCode.Name = "txtPriceCode"
        Me.txtPriceCode.Size = New System.Drawing.Size(134, 29)
        Me.txtPriceCode.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label8.Location = New System.Drawing.Point(281, 242)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 19)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "折扣代碼"
        '
        'txtPromoType
        '
        Me.txtPromoType.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtPromoType.Location = New System.Drawing.Point(96, 239)
        Me.txtPromoType.Name = "txtPromoType"
        Me.txtPromoType.Size = New System.Drawing.Size(134, 29)
        Me.txtPromoType.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label9.Location = New System.Drawing.Point(13, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 19)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "促銷類型"
        '
        'txtCheckGroup
        '
        Me.txtCheckGroup.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtCheckGroup.Location = New System.Drawing.Point(502, 182)
        Me.txtCheckGroup.Name = "txtCheckGroup"
        Me.txtCheckGroup.Size = New System.Drawing.Size(134, 29)
        Me.txtCheckGroup.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label6.Location = New System.Drawing.Point(409, 185)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 19)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "/ 折扣群組"
        '
        'txtCheckItem
        '
        Me.txtCheckItem.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtCheckItem.Location = New System.Drawing.Point(96, 182)
        Me.txtCheckItem.Name = "txtCheckItem"
        Me.txtCheckItem.Size = New System.Drawing.Size(270, 29)
        Me.txtCheckItem.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label7.Location = New System.Drawing.Point(13, 185)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 19)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "有效起日"
        '
        'txtPDateE
        '
        Me.txtPDateE.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtPDateE.Location = New System.Drawing.Point(361, 127)
        Me.txtPDateE.Name = "txtPDateE"
        Me.txtPDateE.Size = New System.Drawing.Size(134, 29)
        Me.txtPDateE.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label5.Location = New System.Drawing.Point(281, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 19)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "有效迄日"
        '
        'txtMatchItem
        '
        Me.txtMatchItem.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtMatchItem.Location = New System.Drawing.Point(96, 70)
        Me.txtMatchItem.Name = "txtMatchItem"
        Me.txtMatchItem.Size = New System.Drawing.Size(270, 29)
        Me.txtMatchItem.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label4.Location = New System.Drawing.Point(13, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 19)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "促銷商品"
        '
        'txtMatchGroup
        '
        Me.txtMatchGroup.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtMatchGroup.Location = New System.Drawing.Point(504, 70)
        Me.txtMatchGroup.Name = "txtMatchGroup"
        Me.txtMatchGroup.Size = New System.Drawing.Size(134, 29)
        Me.txtMatchGroup.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label3.Location = New System.Drawing.Point(409, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 19)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "/  促銷群組"
        '
        'txtPDateB
        '
        Me.txtPDateB.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtPDateB.Location = New System.Drawing.Point(96, 127)
        Me.txtPDateB.Name = "txtPDateB"
        Me.txtPDateB.Size = New System.Drawing.Size(134, 29)
        Me.txtPDateB.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label2.Location = New System.Drawing.Point(13, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "有效起日"
        '
        'txtPromoName
        '
        Me.txtPromoName.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.txtPromoName.Location = New System.Drawing.Point(96, 16)
        Me.txtPromoName.Name = "txtPromoName"
        Me.txtPromoName.Size = New System.Drawing.Size(247, 29)
        Me.txtPromoName.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("新細明體", 13.75!)
        Me.Label1.Location = New System.Drawing.Point(13, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "促銷名稱"
        '
        'pag2
        '
        Me.pag2.Controls.Add(Me.fgList)
        Me.pag2.Location = New System.Drawing.Point(4, 40)
        Me.pag2.Name = "pag2"
        Me.pag2.Padding = New System.Windows.Forms.Padding(3)
        Me.pag2.Size = New System.Drawing.Size(676, 447)
        Me.pag2.TabIndex = 1
        Me.pag2.Text = "瀏覽視窗"
        Me.pag2.UseVisualStyleBackColor = True
        '
        'fgList
        '
        Me.fgList.ColumnInfo = "10,0,0,0,0,145,Columns:"
        Me.fgList.ExtendLastCol = True
        Me.fgList.FixedCols = 0
        Me.fgList.GridColorFixed = System.Drawing.SystemColors.ControlDark
        Me.fgList.Location = New System.Drawing.Point(0, 0)
        Me.fgList.Name = "fgList"
        Me.fgList.NodeClosedPicture = Nothing
        Me.fgList.NodeOpenPicture = Nothing
        Me.fgList.OutlineCol = -1
        Me.fgList.RowHeightMin = 30
        Me.fgList.SelectionMode = C1.Win.C1FlexGrid.Classic.SelModeSettings.flexSelectionByRow
        Me.fgList.Size = New System.Drawing.Size(680, 447)
        Me.fgList.StyleInfo = resources.GetString("fgList.StyleInfo")
        Me.fgList.TabIndex = 21
        Me.fgList.TreeColor = System.Drawing.Color.DarkGray
        Me.fgList.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'pag3
        '
        Me.pag3.Controls.Add(Me.cmdExportData)
        Me.pag3.Controls.Add(Me.fgCheck)
        Me.pag3.Location = New System.Drawing.Point(4, 40)
        Me.pag3.Name = "pag3"
        Me.pag3.Size = New System.Drawing.Size(676, 447)
        Me.pag3.TabIndex = 2
        Me.pag3.Text = "其它作業"
        Me.pag3.UseVisualStyleBackColor = True
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.Enabled = False
        Me.C1SizerLight1.ResizeFonts = False
        '
        'Timer1
        '
        '
        'fgCheck
        '
        Me.fgCheck.ColumnInfo = "10,0,0,0,0,145,Columns:"
        Me.fgCheck.ExtendLastCol = True
        Me.fgCheck.FixedCols = 0
        Me.fgCheck.GridColorFixed = System.Drawing.SystemColors.ControlDark
        Me.fgCheck.Location = New System.Drawing.Point(0, 0)
        Me.fgCheck.Name = "fgCheck"
        Me.fgCheck.NodeClosedPicture = Nothing
        Me.fgCheck.NodeOpenPicture = Nothing
        Me.fgCheck.OutlineCol = -1
        Me.fgCheck.RowHeightMin = 30
        Me.fgCheck.SelectionMode = C1.Win.C1FlexGrid.Classic.SelModeSettings.flexSelectionByRow
        Me.fgCheck.Size = New System.Drawing.Size(673, 365)
        Me.fgCheck.StyleInfo = resources.GetString("fgCheck.StyleInfo")
        Me.fgCheck.TabIndex = 22
        Me.fgCheck.TreeColor = System.Drawing.Color.DarkGray
        Me.fgCheck.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'cmdExportData
        '
        Me.cmdExportData.Location = New System.Drawing.Point(14, 387)
        Me.cmdExportData.Name = "cmdExportData"
        Me.cmdExportData.Size = New System.Drawing.Size(136, 38)
        Me.cmdExportData.TabIndex = 23
        Me.cmdExportData.Text = "資料轉出"
        Me.cmdExportData.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Image = CType(resources.GetObject("cmdNext.Image"), System.Drawing.Image)
        Me.cmdNext.Location = New System.Drawing.Point(46, 284)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(42, 33)
        Me.cmdNext.TabIndex = 9
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdPrevious
        '
        Me.cmdPrevious.Image = CType(resources.GetObject("cmdPrevious.Image"), System.Drawing.Image)
        Me.cmdPrevious.Location = New System.Drawing.Point(3, 284)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(42, 33)
        Me.cmdPrevious.TabIndex = 10
        Me.cmdPrevious.UseVisualStyleBackColor = True
        '
        'cmdFirst
        '
        Me.cmdFirst.Image = CType(resources.GetObject("cmdFirst.Image"), System.Drawing.Image)
        Me.cmdFirst.Location = New System.Drawing.Point(3, 317)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(42, 33)
        Me.cmdFirst.TabIndex = 12
        Me.cmdFirst.UseVisualStyleBackColor = True
        '
        'cmdLast
        '
        Me.cmdLast.Image = CType(resources.GetObject("cmdLast.Image"), System.Drawing.Image)
        Me.cmdLast.Location = New System.Drawing.Point(46, 317)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(42, 33)
        Me.cmdLast.TabIndex = 11
        Me.cmdLast.UseVisualStyleBackColor = True
        '
        'fmPromo
        '
        Me.C1SizerLight1.SetAutoResize(Me, False)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(792, 570)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlTop)
        Me.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "fmPromo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "fmMain"
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlTop.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlelaCBar.ResumeLayout(False)
        Me.tabPage.ResumeLayout(False)
        Me.pag1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pag2.ResumeLayout(False)
        CType(Me.fgList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pag3.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblProgID As System.Windows.Forms.Label
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents tabPage As System.Windows.Forms.TabControl
    Friend WithEvents pag1 As System.Windows.Forms.TabPage
    Friend WithEvents pag2 As System.Windows.Forms.TabPage
    Friend WithEvents fgList As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtRNo As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtUserID As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtRemark As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtStoreID As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtMatchQty As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPriceCode As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPromoType As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCheckGroup As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCheckItem As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPDateE As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMatchItem As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMatchGroup As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPDateB As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPromoName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pag3 As System.Windows.Forms.TabPage
    Friend WithEvents pnlelaCBar As System.Windows.Forms.Panel
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdExec As System.Windows.Forms.Button
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
    Friend WithEvents cmdQueryALL As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdQuery As System.Windows.Forms.Button
    Friend WithEvents cmdAddnew As System.Windows.Forms.Button
    Friend WithEvents cmdExportData As System.Windows.Forms.Button
    Friend WithEvents fgCheck As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdFirst As System.Windows.Forms.Button
    Friend WithEvents cmdLast As System.Windows.Forms.Button
    Friend WithEvents cmdPrevious As System.Windows.Forms.Button

End Class
