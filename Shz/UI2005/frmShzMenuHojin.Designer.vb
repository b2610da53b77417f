<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShzMenuHojin
    Inherits Jalnorex.Ixvorio.Framework.UI.MenuBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzMenuHojin))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbJimushoKanriInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnShzKentoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnTodokedeInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblJimushoKanriInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexQuickHelp = New Jalnorex.Ixvorio.Framework.UI.JalnorexQuickHelp()
        Me.JalnorexPanel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.picKaiseiInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.lblSystemVersion = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.imgSystemName = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.imgSystemLogo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.gpbShiryoOut = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnTeiFukusuOut = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnTeiOut = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblTeishutsuOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbDataInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnHonsokuKaniInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblDataInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbNofushoInpOut = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnNofushoInpOut = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblNofushoInpOut = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclDssMenu = New Jalnorex.Ixvorio.Framework.UI.JalnorexDssMenu()
        Me.gpbJizen = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnYoshikiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblJizen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokushoYoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.gpbJimushoKanriInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJimushoKanriInput.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.gpbShiryoOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiryoOut.SuspendLayout()
        CType(Me.gpbDataInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbDataInput.SuspendLayout()
        CType(Me.gpbNofushoInpOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNofushoInpOut.SuspendLayout()
        CType(Me.gpbJizen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJizen.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnChangeKomon = True
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'gpbJimushoKanriInput
        '
        Me.gpbJimushoKanriInput.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbJimushoKanriInput.ContentAreaAppearance = Appearance23
        Me.gpbJimushoKanriInput.Controls.Add(Me.btnShzKentoInput)
        Me.gpbJimushoKanriInput.Controls.Add(Me.btnTodokedeInput)
        Me.gpbJimushoKanriInput.Controls.Add(Me.lblJimushoKanriInput)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbJimushoKanriInput.HeaderAppearance = Appearance1
        Me.gpbJimushoKanriInput.Location = New System.Drawing.Point(680, 399)
        Me.gpbJimushoKanriInput.Name = "gpbJimushoKanriInput"
        Me.gpbJimushoKanriInput.Size = New System.Drawing.Size(280, 119)
        Me.gpbJimushoKanriInput.TabIndex = 5
        '
        'btnShzKentoInput
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.btnShzKentoInput.Appearance = Appearance2
        Me.btnShzKentoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnShzKentoInput.ExecuteEnterClick = False
        Me.btnShzKentoInput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnShzKentoInput.FormID = "frmShzKentouInput"
        Me.btnShzKentoInput.Location = New System.Drawing.Point(8, 73)
        Me.btnShzKentoInput.MenuNumber = "42"
        Me.btnShzKentoInput.Name = "btnShzKentoInput"
        Me.btnShzKentoInput.Size = New System.Drawing.Size(264, 28)
        Me.btnShzKentoInput.TabIndex = 1
        Me.btnShzKentoInput.Text = " 42 消費税検討情報入力"
        Me.btnShzKentoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnTodokedeInput
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.btnTodokedeInput.Appearance = Appearance3
        Me.btnTodokedeInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTodokedeInput.ExecuteEnterClick = False
        Me.btnTodokedeInput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTodokedeInput.FormID = "frmShzTodokedeInput"
        Me.btnTodokedeInput.Location = New System.Drawing.Point(8, 43)
        Me.btnTodokedeInput.MenuNumber = "41"
        Me.btnTodokedeInput.Name = "btnTodokedeInput"
        Me.btnTodokedeInput.Size = New System.Drawing.Size(264, 28)
        Me.btnTodokedeInput.TabIndex = 0
        Me.btnTodokedeInput.Text = " 41 届出情報入力"
        Me.btnTodokedeInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblJimushoKanriInput
        '
        Appearance4.ImageBackground = CType(resources.GetObject("Appearance4.ImageBackground"), System.Drawing.Image)
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblJimushoKanriInput.Appearance = Appearance4
        Me.lblJimushoKanriInput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJimushoKanriInput.Location = New System.Drawing.Point(0, 0)
        Me.lblJimushoKanriInput.Name = "lblJimushoKanriInput"
        Me.lblJimushoKanriInput.Size = New System.Drawing.Size(280, 38)
        Me.lblJimushoKanriInput.TabIndex = 260
        Me.lblJimushoKanriInput.Text = "事務所管理情報入力処理"
        '
        'JalnorexQuickHelp
        '
        Me.JalnorexQuickHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexQuickHelp.IsResizeItems = True
        Me.JalnorexQuickHelp.Location = New System.Drawing.Point(40, 552)
        Me.JalnorexQuickHelp.Name = "JalnorexQuickHelp"
        Me.JalnorexQuickHelp.Q1Text = "システムの特徴"
        Me.JalnorexQuickHelp.Q2Text = "処理の流れ"
        Me.JalnorexQuickHelp.Q3Text = "出力帳表サンプル"
        Me.JalnorexQuickHelp.Q4Enabled = True
        Me.JalnorexQuickHelp.Q4Text = "Ｑ＆Ａ"
        Me.JalnorexQuickHelp.Size = New System.Drawing.Size(604, 72)
        Me.JalnorexQuickHelp.TabIndex = 6
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.BackgroundImage = CType(resources.GetObject("JalnorexPanel1.BackgroundImage"), System.Drawing.Image)
        Me.JalnorexPanel1.Controls.Add(Me.picKaiseiInfo)
        Me.JalnorexPanel1.Controls.Add(Me.lblSystemVersion)
        Me.JalnorexPanel1.Controls.Add(Me.imgSystemName)
        Me.JalnorexPanel1.Controls.Add(Me.imgSystemLogo)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(0, 37)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(1016, 64)
        Me.JalnorexPanel1.TabIndex = 263
        '
        'picKaiseiInfo
        '
        Me.picKaiseiInfo.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKaiseiInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picKaiseiInfo.Image = resources.GetObject("picKaiseiInfo.Image")
        Me.picKaiseiInfo.Location = New System.Drawing.Point(160, 2)
        Me.picKaiseiInfo.Name = "picKaiseiInfo"
        Me.picKaiseiInfo.Size = New System.Drawing.Size(60, 60)
        Me.picKaiseiInfo.TabIndex = 275
        '
        'lblSystemVersion
        '
        Me.lblSystemVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblSystemVersion.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSystemVersion.ForeColor = System.Drawing.Color.Maroon
        Me.lblSystemVersion.Location = New System.Drawing.Point(888, 24)
        Me.lblSystemVersion.Name = "lblSystemVersion"
        Me.lblSystemVersion.Size = New System.Drawing.Size(112, 32)
        Me.lblSystemVersion.TabIndex = 2
        Me.lblSystemVersion.TabStop = False
        Me.lblSystemVersion.Text = "【Ver.R08.0】"
        Me.lblSystemVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgSystemName
        '
        Me.imgSystemName.BackColor = System.Drawing.Color.Transparent
        Me.imgSystemName.BorderShadowColor = System.Drawing.Color.Empty
        Me.imgSystemName.Image = resources.GetObject("imgSystemName.Image")
        Me.imgSystemName.ImageTransparentColor = System.Drawing.Color.White
        Me.imgSystemName.Location = New System.Drawing.Point(338, 14)
        Me.imgSystemName.Name = "imgSystemName"
        Me.imgSystemName.Size = New System.Drawing.Size(340, 35)
        Me.imgSystemName.TabIndex = 1
        '
        'imgSystemLogo
        '
        Me.imgSystemLogo.BackColor = System.Drawing.Color.Transparent
        Me.imgSystemLogo.BorderShadowColor = System.Drawing.Color.Empty
        Me.imgSystemLogo.Image = resources.GetObject("imgSystemLogo.Image")
        Me.imgSystemLogo.ImageTransparentColor = System.Drawing.Color.White
        Me.imgSystemLogo.Location = New System.Drawing.Point(16, 10)
        Me.imgSystemLogo.Name = "imgSystemLogo"
        Me.imgSystemLogo.Size = New System.Drawing.Size(130, 43)
        Me.imgSystemLogo.TabIndex = 0
        '
        'gpbShiryoOut
        '
        Me.gpbShiryoOut.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbShiryoOut.ContentAreaAppearance = Appearance5
        Me.gpbShiryoOut.Controls.Add(Me.btnTeiFukusuOut)
        Me.gpbShiryoOut.Controls.Add(Me.btnTeiOut)
        Me.gpbShiryoOut.Controls.Add(Me.lblTeishutsuOutput)
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiryoOut.HeaderAppearance = Appearance6
        Me.gpbShiryoOut.Location = New System.Drawing.Point(680, 131)
        Me.gpbShiryoOut.Name = "gpbShiryoOut"
        Me.gpbShiryoOut.Size = New System.Drawing.Size(280, 119)
        Me.gpbShiryoOut.TabIndex = 3
        '
        'btnTeiFukusuOut
        '
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.btnTeiFukusuOut.Appearance = Appearance7
        Me.btnTeiFukusuOut.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTeiFukusuOut.ExecuteEnterClick = False
        Me.btnTeiFukusuOut.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTeiFukusuOut.FormID = "frmShzTeiFukusuOut"
        Me.btnTeiFukusuOut.Location = New System.Drawing.Point(8, 73)
        Me.btnTeiFukusuOut.MenuNumber = "22"
        Me.btnTeiFukusuOut.Name = "btnTeiFukusuOut"
        Me.btnTeiFukusuOut.Size = New System.Drawing.Size(264, 28)
        Me.btnTeiFukusuOut.TabIndex = 1
        Me.btnTeiFukusuOut.Text = " 22 複数顧問先一括出力"
        Me.btnTeiFukusuOut.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnTeiOut
        '
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.btnTeiOut.Appearance = Appearance8
        Me.btnTeiOut.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTeiOut.ExecuteEnterClick = False
        Me.btnTeiOut.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTeiOut.FormID = "frmShzTeiOut"
        Me.btnTeiOut.Location = New System.Drawing.Point(8, 43)
        Me.btnTeiOut.MenuNumber = "21"
        Me.btnTeiOut.Name = "btnTeiOut"
        Me.btnTeiOut.Size = New System.Drawing.Size(264, 28)
        Me.btnTeiOut.TabIndex = 0
        Me.btnTeiOut.Text = " 21 提出資料出力"
        Me.btnTeiOut.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTeishutsuOutput
        '
        Appearance9.ImageBackground = CType(resources.GetObject("Appearance9.ImageBackground"), System.Drawing.Image)
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTeishutsuOutput.Appearance = Appearance9
        Me.lblTeishutsuOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuOutput.Location = New System.Drawing.Point(0, 0)
        Me.lblTeishutsuOutput.Name = "lblTeishutsuOutput"
        Me.lblTeishutsuOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblTeishutsuOutput.TabIndex = 258
        Me.lblTeishutsuOutput.Text = "提出資料出力処理"
        '
        'gpbDataInput
        '
        Me.gpbDataInput.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbDataInput.ContentAreaAppearance = Appearance10
        Me.gpbDataInput.Controls.Add(Me.btnHonsokuKaniInput)
        Me.gpbDataInput.Controls.Add(Me.lblDataInput)
        Appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbDataInput.HeaderAppearance = Appearance11
        Me.gpbDataInput.Location = New System.Drawing.Point(360, 131)
        Me.gpbDataInput.Name = "gpbDataInput"
        Me.gpbDataInput.Size = New System.Drawing.Size(280, 389)
        Me.gpbDataInput.TabIndex = 2
        '
        'btnHonsokuKaniInput
        '
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.btnHonsokuKaniInput.Appearance = Appearance12
        Me.btnHonsokuKaniInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHonsokuKaniInput.ExecuteEnterClick = False
        Me.btnHonsokuKaniInput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHonsokuKaniInput.FormID = "frmShzHonsokuInputHojin"
        Me.btnHonsokuKaniInput.Location = New System.Drawing.Point(8, 43)
        Me.btnHonsokuKaniInput.MenuNumber = "11"
        Me.btnHonsokuKaniInput.Name = "btnHonsokuKaniInput"
        Me.btnHonsokuKaniInput.Size = New System.Drawing.Size(264, 28)
        Me.btnHonsokuKaniInput.TabIndex = 0
        Me.btnHonsokuKaniInput.Text = " 11 消費税情報入力（本則課税）"
        Me.btnHonsokuKaniInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblDataInput
        '
        Appearance13.ImageBackground = CType(resources.GetObject("Appearance13.ImageBackground"), System.Drawing.Image)
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblDataInput.Appearance = Appearance13
        Me.lblDataInput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDataInput.Location = New System.Drawing.Point(0, 0)
        Me.lblDataInput.Name = "lblDataInput"
        Me.lblDataInput.Size = New System.Drawing.Size(280, 38)
        Me.lblDataInput.TabIndex = 258
        Me.lblDataInput.Text = "データ入力処理"
        '
        'gpbNofushoInpOut
        '
        Me.gpbNofushoInpOut.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbNofushoInpOut.ContentAreaAppearance = Appearance14
        Me.gpbNofushoInpOut.Controls.Add(Me.btnNofushoInpOut)
        Me.gpbNofushoInpOut.Controls.Add(Me.lblNofushoInpOut)
        Appearance15.ForeColor = System.Drawing.Color.Blue
        Me.gpbNofushoInpOut.HeaderAppearance = Appearance15
        Me.gpbNofushoInpOut.Location = New System.Drawing.Point(680, 265)
        Me.gpbNofushoInpOut.Name = "gpbNofushoInpOut"
        Me.gpbNofushoInpOut.Size = New System.Drawing.Size(280, 119)
        Me.gpbNofushoInpOut.TabIndex = 4
        '
        'btnNofushoInpOut
        '
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.btnNofushoInpOut.Appearance = Appearance16
        Me.btnNofushoInpOut.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnNofushoInpOut.ExecuteEnterClick = False
        Me.btnNofushoInpOut.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNofushoInpOut.FormID = "frmShzNofushoInput"
        Me.btnNofushoInpOut.Location = New System.Drawing.Point(8, 43)
        Me.btnNofushoInpOut.MenuNumber = "31"
        Me.btnNofushoInpOut.Name = "btnNofushoInpOut"
        Me.btnNofushoInpOut.Size = New System.Drawing.Size(264, 28)
        Me.btnNofushoInpOut.TabIndex = 0
        Me.btnNofushoInpOut.Text = " 31 納付書入力・出力"
        Me.btnNofushoInpOut.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblNofushoInpOut
        '
        Appearance17.ImageBackground = CType(resources.GetObject("Appearance17.ImageBackground"), System.Drawing.Image)
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblNofushoInpOut.Appearance = Appearance17
        Me.lblNofushoInpOut.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofushoInpOut.Location = New System.Drawing.Point(0, 0)
        Me.lblNofushoInpOut.Name = "lblNofushoInpOut"
        Me.lblNofushoInpOut.Size = New System.Drawing.Size(280, 38)
        Me.lblNofushoInpOut.TabIndex = 258
        Me.lblNofushoInpOut.Text = "納税・納付処理"
        '
        'uclDssMenu
        '
        Me.uclDssMenu.EnabledELtax = False
        Me.uclDssMenu.EnabledEtax = True
        Me.uclDssMenu.Location = New System.Drawing.Point(680, 528)
        Me.uclDssMenu.Name = "uclDssMenu"
        Me.uclDssMenu.Size = New System.Drawing.Size(284, 64)
        Me.uclDssMenu.TabIndex = 6
        '
        'gpbJizen
        '
        Me.gpbJizen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbJizen.ContentAreaAppearance = Appearance18
        Me.gpbJizen.Controls.Add(Me.btnYoshikiSelect)
        Me.gpbJizen.Controls.Add(Me.lblJizen)
        Appearance19.ForeColor = System.Drawing.Color.Blue
        Me.gpbJizen.HeaderAppearance = Appearance19
        Me.gpbJizen.Location = New System.Drawing.Point(40, 131)
        Me.gpbJizen.Name = "gpbJizen"
        Me.gpbJizen.Size = New System.Drawing.Size(280, 389)
        Me.gpbJizen.TabIndex = 1
        '
        'btnYoshikiSelect
        '
        Appearance20.TextHAlignAsString = "Left"
        Appearance20.TextVAlignAsString = "Middle"
        Me.btnYoshikiSelect.Appearance = Appearance20
        Me.btnYoshikiSelect.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnYoshikiSelect.ExecuteEnterClick = False
        Me.btnYoshikiSelect.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnYoshikiSelect.FormID = "frmShzVR051YoshikiSelect"
        Me.btnYoshikiSelect.Location = New System.Drawing.Point(8, 43)
        Me.btnYoshikiSelect.MenuNumber = "01"
        Me.btnYoshikiSelect.Name = "btnYoshikiSelect"
        Me.btnYoshikiSelect.Size = New System.Drawing.Size(264, 28)
        Me.btnYoshikiSelect.TabIndex = 0
        Me.btnYoshikiSelect.Text = " 01 帳表様式選択"
        Me.btnYoshikiSelect.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblJizen
        '
        Appearance21.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblJizen.Appearance = Appearance21
        Me.lblJizen.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJizen.Location = New System.Drawing.Point(0, 0)
        Me.lblJizen.Name = "lblJizen"
        Me.lblJizen.Size = New System.Drawing.Size(280, 38)
        Me.lblJizen.TabIndex = 260
        Me.lblJizen.Text = "事前準備処理"
        '
        'lblShinkokushoYoshiki
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblShinkokushoYoshiki.Appearance = Appearance22
        Me.lblShinkokushoYoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoYoshiki.Location = New System.Drawing.Point(40, 112)
        Me.lblShinkokushoYoshiki.Name = "lblShinkokushoYoshiki"
        Me.lblShinkokushoYoshiki.Size = New System.Drawing.Size(638, 16)
        Me.lblShinkokushoYoshiki.TabIndex = 858
        '
        'frmShzMenuHojin
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblShinkokushoYoshiki)
        Me.Controls.Add(Me.gpbJizen)
        Me.Controls.Add(Me.uclDssMenu)
        Me.Controls.Add(Me.gpbNofushoInpOut)
        Me.Controls.Add(Me.gpbJimushoKanriInput)
        Me.Controls.Add(Me.JalnorexQuickHelp)
        Me.Controls.Add(Me.JalnorexPanel1)
        Me.Controls.Add(Me.gpbShiryoOut)
        Me.Controls.Add(Me.gpbDataInput)
        Me.Name = "frmShzMenuHojin"
        Me.Text = "消費税申告システムメニュー"
        Me.Controls.SetChildIndex(Me.staMenu, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.gpbDataInput, 0)
        Me.Controls.SetChildIndex(Me.gpbShiryoOut, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexQuickHelp, 0)
        Me.Controls.SetChildIndex(Me.gpbJimushoKanriInput, 0)
        Me.Controls.SetChildIndex(Me.gpbNofushoInpOut, 0)
        Me.Controls.SetChildIndex(Me.uclDssMenu, 0)
        Me.Controls.SetChildIndex(Me.gpbJizen, 0)
        Me.Controls.SetChildIndex(Me.lblShinkokushoYoshiki, 0)
        CType(Me.gpbJimushoKanriInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJimushoKanriInput.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        CType(Me.gpbShiryoOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiryoOut.ResumeLayout(False)
        CType(Me.gpbDataInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDataInput.ResumeLayout(False)
        CType(Me.gpbNofushoInpOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNofushoInpOut.ResumeLayout(False)
        CType(Me.gpbJizen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJizen.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbJimushoKanriInput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents btnShzKentoInput As Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnTodokedeInput As Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton
    Friend WithEvents lblJimushoKanriInput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexQuickHelp As Jalnorex.Ixvorio.Framework.UI.JalnorexQuickHelp
    Friend WithEvents JalnorexPanel1 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblSystemVersion As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents imgSystemName As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents imgSystemLogo As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents gpbShiryoOut As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblTeishutsuOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbDataInput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents btnHonsokuKaniInput As Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton
    Friend WithEvents lblDataInput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnTeiOut As Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnTeiFukusuOut As Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton
    Friend WithEvents gpbNofushoInpOut As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents btnNofushoInpOut As Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton
    Friend WithEvents lblNofushoInpOut As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclDssMenu As Jalnorex.Ixvorio.Framework.UI.JalnorexDssMenu
    Friend WithEvents gpbJizen As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents btnYoshikiSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton
    Friend WithEvents lblJizen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents picKaiseiInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents lblShinkokushoYoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
End Class
