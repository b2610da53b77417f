Partial Public Class frmShz10PerFuhyo52
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。このメソッドの内容を 
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz10PerFuhyo52))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        CType(Me.txtFhyo5_2Kingaku20X, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput3Sub2.SuspendLayout()
        CType(Me.txtFhyo5_2Kingaku19X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku19C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku19B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku19A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku18C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku18B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku18A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku17C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku17B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku17A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku16C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku16B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku16A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku15C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku15B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku15A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku14C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku14B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku14A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku13A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku18X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku17X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku16X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku15X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku14X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku13X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku13B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku13C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput3Sub1.SuspendLayout()
        CType(Me.txtFhyo5_2Kingaku12X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku12C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku12B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku12A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku11C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku11B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku11A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku10C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku10B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku10A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku9C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku9B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku9A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku11X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku6C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku6B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku6A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku10X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku8C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku7B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku7C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku8B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku8A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku7A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku9X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku8X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku7X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku6X, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput2.SuspendLayout()
        CType(Me.txtFhyo5_2Shiireritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku5C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku5B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku5A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku5X, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput1.SuspendLayout()
        CType(Me.txtFhyo4_2Kingaku1_1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_2Kingaku1_1X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_2Kingaku1_1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_2Kingaku1_1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_2Kingaku1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_2Kingaku1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_2Kingaku1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_2Kingaku1X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku4C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku4B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku4A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku3A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku4X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku3X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku2X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku1X, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.TabIndex = 2
        '
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(4, 8)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 60
        Me.lblTitle1.Text = "第４－(８)号様式"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 1
        Me.uclFixGuide.TabStop = False
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x2x3SubTitle)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub3x2x3)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub3x2x2)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x2x2SubTitle)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x2x1SubTitle)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x2SubTitle)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub3x2x1)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x1SubTitle)
        Me.pnlBase.Controls.Add(Me.lblMinusComment_2)
        Me.pnlBase.Controls.Add(Me.lblMinusComment_1)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3SubTitle)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub3x1)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub2)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub2SubTitle)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub1)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub1SubTitle)
        Me.pnlBase.Controls.Add(Me.lblInput3Title)
        Me.pnlBase.Controls.Add(Me.pnlInput2)
        Me.pnlBase.Controls.Add(Me.lblInput2Title)
        Me.pnlBase.Controls.Add(Me.pnlInput1)
        Me.pnlBase.Controls.Add(Me.lblInput1Title)
        Me.pnlBase.Location = New System.Drawing.Point(4, 68)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(841, 443)
        Me.pnlBase.TabIndex = 0
        '
        'lblInput3Sub3x2x3SubTitle
        '
        Me.lblInput3Sub3x2x3SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2x3SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2x3SubTitle.Location = New System.Drawing.Point(20, 2319)
        Me.lblInput3Sub3x2x3SubTitle.Name = "lblInput3Sub3x2x3SubTitle"
        Me.lblInput3Sub3x2x3SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2x3SubTitle.TabIndex = 9
        Me.lblInput3Sub3x2x3SubTitle.Text = "ハ 上記の計算式区分から選択した控除対象仕入税額"
        '
        'pnlInput3Sub3x2x3
        '
        Me.pnlInput3Sub3x2x3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_2Keisanshiki37X)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_2Kingaku37x4)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnAUnit1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnBUnit1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnCUnit1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnXUnit1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_2Kingaku37MaruKigo)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_2Kingaku37x2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_2Kingaku37x1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_2Kingaku37NoMaruKigo)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_2Kingaku37C)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_2Kingaku37B)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_2Kingaku37A)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_2Kingaku37X)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine97)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnX2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnX1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnC2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnC1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnB2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnB1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnA2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine98)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine99)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnA1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine100)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3Komoku)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine101)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine102)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine103)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine104)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine105)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine106)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_2Kingaku37x3)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_2Kingaku37No)
        Me.pnlInput3Sub3x2x3.Location = New System.Drawing.Point(1, 2335)
        Me.pnlInput3Sub3x2x3.Name = "pnlInput3Sub3x2x3"
        Me.pnlInput3Sub3x2x3.Size = New System.Drawing.Size(929, 85)
        Me.pnlInput3Sub3x2x3.TabIndex = 9
        '
        'txtFhyo5_2Keisanshiki37X
        '
        Me.txtFhyo5_2Keisanshiki37X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Keisanshiki37X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Keisanshiki37X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Keisanshiki37X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Keisanshiki37X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFhyo5_2Keisanshiki37X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Keisanshiki37X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Keisanshiki37X.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtFhyo5_2Keisanshiki37X.Location = New System.Drawing.Point(285, 53)
        Me.txtFhyo5_2Keisanshiki37X.MaxValue = New Decimal(New Integer() {36, 0, 0, 0})
        Me.txtFhyo5_2Keisanshiki37X.MinValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.txtFhyo5_2Keisanshiki37X.Name = "txtFhyo5_2Keisanshiki37X"
        Me.txtFhyo5_2Keisanshiki37X.ReadOnly = True
        Me.txtFhyo5_2Keisanshiki37X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Keisanshiki37X.Size = New System.Drawing.Size(38, 20)
        Me.txtFhyo5_2Keisanshiki37X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Keisanshiki37X.TabIndex = 153
        Me.txtFhyo5_2Keisanshiki37X.TabStop = False
        Me.txtFhyo5_2Keisanshiki37X.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFhyo5_2Keisanshiki37X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Keisanshiki37X.Value = Nothing
        '
        'lblFhyo5_2Kingaku37x4
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku37x4.Appearance = Appearance1
        Me.lblFhyo5_2Kingaku37x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku37x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku37x4.JustifyFull = True
        Me.lblFhyo5_2Kingaku37x4.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku37x4.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku37x4.Location = New System.Drawing.Point(11, 63)
        Me.lblFhyo5_2Kingaku37x4.Name = "lblFhyo5_2Kingaku37x4"
        Me.lblFhyo5_2Kingaku37x4.Size = New System.Drawing.Size(254, 20)
        Me.lblFhyo5_2Kingaku37x4.TabIndex = 10
        Me.lblFhyo5_2Kingaku37x4.Tag = ""
        Me.lblFhyo5_2Kingaku37x4.Text = "の内から選択した金額"
        '
        'lblInput3Sub3x3x3KbnAUnit1
        '
        Me.lblInput3Sub3x3x3KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnAUnit1.Location = New System.Drawing.Point(484, 45)
        Me.lblInput3Sub3x3x3KbnAUnit1.Name = "lblInput3Sub3x3x3KbnAUnit1"
        Me.lblInput3Sub3x3x3KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnAUnit1.TabIndex = 1800
        Me.lblInput3Sub3x3x3KbnAUnit1.Text = "円"
        '
        'lblInput3Sub3x3x3KbnBUnit1
        '
        Me.lblInput3Sub3x3x3KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnBUnit1.Location = New System.Drawing.Point(627, 45)
        Me.lblInput3Sub3x3x3KbnBUnit1.Name = "lblInput3Sub3x3x3KbnBUnit1"
        Me.lblInput3Sub3x3x3KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnBUnit1.TabIndex = 1799
        Me.lblInput3Sub3x3x3KbnBUnit1.Text = "円"
        '
        'lblInput3Sub3x3x3KbnCUnit1
        '
        Me.lblInput3Sub3x3x3KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnCUnit1.Location = New System.Drawing.Point(770, 45)
        Me.lblInput3Sub3x3x3KbnCUnit1.Name = "lblInput3Sub3x3x3KbnCUnit1"
        Me.lblInput3Sub3x3x3KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnCUnit1.TabIndex = 1798
        Me.lblInput3Sub3x3x3KbnCUnit1.Text = "円"
        '
        'lblInput3Sub3x3x3KbnXUnit1
        '
        Me.lblInput3Sub3x3x3KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnXUnit1.Location = New System.Drawing.Point(913, 45)
        Me.lblInput3Sub3x3x3KbnXUnit1.Name = "lblInput3Sub3x3x3KbnXUnit1"
        Me.lblInput3Sub3x3x3KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnXUnit1.TabIndex = 1797
        Me.lblInput3Sub3x3x3KbnXUnit1.Text = "円"
        '
        'lblFhyo5_2Kingaku37MaruKigo
        '
        Me.lblFhyo5_2Kingaku37MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku37MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku37MaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku37MaruKigo.Location = New System.Drawing.Point(246, 46)
        Me.lblFhyo5_2Kingaku37MaruKigo.Name = "lblFhyo5_2Kingaku37MaruKigo"
        Me.lblFhyo5_2Kingaku37MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku37MaruKigo.TabIndex = 805
        Me.lblFhyo5_2Kingaku37MaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku37MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_2Kingaku37x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku37x2.Appearance = Appearance2
        Me.lblFhyo5_2Kingaku37x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku37x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku37x2.Location = New System.Drawing.Point(244, 43)
        Me.lblFhyo5_2Kingaku37x2.Name = "lblFhyo5_2Kingaku37x2"
        Me.lblFhyo5_2Kingaku37x2.Size = New System.Drawing.Size(20, 24)
        Me.lblFhyo5_2Kingaku37x2.TabIndex = 804
        Me.lblFhyo5_2Kingaku37x2.Text = "36"
        '
        'lblFhyo5_2Kingaku37x1
        '
        Me.lblFhyo5_2Kingaku37x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku37x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFhyo5_2Kingaku37x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku37x1.Location = New System.Drawing.Point(11, 46)
        Me.lblFhyo5_2Kingaku37x1.Name = "lblFhyo5_2Kingaku37x1"
        Me.lblFhyo5_2Kingaku37x1.Size = New System.Drawing.Size(232, 20)
        Me.lblFhyo5_2Kingaku37x1.TabIndex = 803
        Me.lblFhyo5_2Kingaku37x1.Text = "選択可能な計算式区分（⑳～"
        '
        'lblFhyo5_2Kingaku37NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku37NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku37NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku37NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku37NoMaruKigo.Location = New System.Drawing.Point(339, 55)
        Me.lblFhyo5_2Kingaku37NoMaruKigo.Name = "lblFhyo5_2Kingaku37NoMaruKigo"
        Me.lblFhyo5_2Kingaku37NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku37NoMaruKigo.TabIndex = 801
        Me.lblFhyo5_2Kingaku37NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku37NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtFhyo5_2Kingaku37C
        '
        Me.txtFhyo5_2Kingaku37C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku37C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku37C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku37C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku37C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37C.Location = New System.Drawing.Point(645, 56)
        Me.txtFhyo5_2Kingaku37C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku37C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku37C.Name = "txtFhyo5_2Kingaku37C"
        Me.txtFhyo5_2Kingaku37C.ReadOnly = True
        Me.txtFhyo5_2Kingaku37C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku37C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku37C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37C.TabIndex = 156
        Me.txtFhyo5_2Kingaku37C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku37C.Value = Nothing
        '
        'txtFhyo5_2Kingaku37B
        '
        Me.txtFhyo5_2Kingaku37B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku37B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku37B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku37B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku37B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37B.Location = New System.Drawing.Point(502, 56)
        Me.txtFhyo5_2Kingaku37B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku37B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku37B.Name = "txtFhyo5_2Kingaku37B"
        Me.txtFhyo5_2Kingaku37B.ReadOnly = True
        Me.txtFhyo5_2Kingaku37B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku37B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku37B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37B.TabIndex = 155
        Me.txtFhyo5_2Kingaku37B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku37B.Value = Nothing
        '
        'txtFhyo5_2Kingaku37A
        '
        Me.txtFhyo5_2Kingaku37A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku37A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku37A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku37A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku37A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37A.Location = New System.Drawing.Point(359, 56)
        Me.txtFhyo5_2Kingaku37A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku37A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku37A.Name = "txtFhyo5_2Kingaku37A"
        Me.txtFhyo5_2Kingaku37A.ReadOnly = True
        Me.txtFhyo5_2Kingaku37A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku37A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku37A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37A.TabIndex = 154
        Me.txtFhyo5_2Kingaku37A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku37A.Value = Nothing
        '
        'txtFhyo5_2Kingaku37X
        '
        Me.txtFhyo5_2Kingaku37X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku37X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku37X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku37X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku37X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku37X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37X.Location = New System.Drawing.Point(788, 56)
        Me.txtFhyo5_2Kingaku37X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku37X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku37X.Name = "txtFhyo5_2Kingaku37X"
        Me.txtFhyo5_2Kingaku37X.ReadOnly = True
        Me.txtFhyo5_2Kingaku37X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku37X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku37X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37X.TabIndex = 157
        Me.txtFhyo5_2Kingaku37X.TabStop = False
        Me.txtFhyo5_2Kingaku37X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku37X.Value = Nothing
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine97.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VDotLine
        Me.JalnorexLine97.Location = New System.Drawing.Point(336, 43)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine97.TabIndex = 65
        Me.JalnorexLine97.TabStop = False
        '
        'lblInput3Sub3x3x3KbnX2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnX2.Appearance = Appearance3
        Me.lblInput3Sub3x3x3KbnX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnX2.Location = New System.Drawing.Point(788, 22)
        Me.lblInput3Sub3x3x3KbnX2.Name = "lblInput3Sub3x3x3KbnX2"
        Me.lblInput3Sub3x3x3KbnX2.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x3KbnX2.TabIndex = 8
        Me.lblInput3Sub3x3x3KbnX2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub3x3x3KbnX1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnX1.Appearance = Appearance4
        Me.lblInput3Sub3x3x3KbnX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnX1.Location = New System.Drawing.Point(788, 2)
        Me.lblInput3Sub3x3x3KbnX1.Name = "lblInput3Sub3x3x3KbnX1"
        Me.lblInput3Sub3x3x3KbnX1.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x3KbnX1.TabIndex = 7
        Me.lblInput3Sub3x3x3KbnX1.Text = "旧税率分小計 Ｘ"
        '
        'lblInput3Sub3x3x3KbnC2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnC2.Appearance = Appearance5
        Me.lblInput3Sub3x3x3KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnC2.Location = New System.Drawing.Point(645, 22)
        Me.lblInput3Sub3x3x3KbnC2.Name = "lblInput3Sub3x3x3KbnC2"
    End Sub

End Class
