Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmShz6ShuFuhyo52
    Inherits frmShz8PerTreePageBase


    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        CType(Me.txtFhyo5_2Kingaku18D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku17D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku16D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku15D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku14D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku13D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku13B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku13C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput3Sub1.SuspendLayout()
        CType(Me.txtFhyo5_2Kingaku12DWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku12D, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtFhyo5_2Kingaku11DWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku10DWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku9DWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku8DWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku7DWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku11D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku6C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku6B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku6A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku10D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku8C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku7B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku7C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku8B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku8A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku7A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku9D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku8D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku7D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku6D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput2.SuspendLayout()
        CType(Me.txtFhyo5_2Shiireritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku5C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku5B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku5A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku5D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput1.SuspendLayout()
        CType(Me.txtFhyo4Kingaku1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4Kingaku1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4Kingaku1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4Kingaku1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku4C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku4B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku4A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku3A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku3D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku2D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_2Kingaku1D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.TabIndex = 2
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(4, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(700, 16)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "付表５－(２) 控除対象仕入税額等の計算表〔経過措置対象課税資産の譲渡等を含む課税期間用〕"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 1
        Me.uclFixGuide.TabStop = False
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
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
        Me.pnlBase.Controls.Add(Me.MinusComment2Label)
        Me.pnlBase.Controls.Add(Me.MinusComment1Label)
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
        Me.pnlBase.Location = New System.Drawing.Point(4, 36)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(841, 475)
        Me.pnlBase.TabIndex = 0
        '
        'lblInput3Sub3x2x3SubTitle
        '
        Me.lblInput3Sub3x2x3SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2x3SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2x3SubTitle.Location = New System.Drawing.Point(20, 2260)
        Me.lblInput3Sub3x2x3SubTitle.Name = "lblInput3Sub3x2x3SubTitle"
        Me.lblInput3Sub3x2x3SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2x3SubTitle.TabIndex = 9
        Me.lblInput3Sub3x2x3SubTitle.Text = "ハ 上記の計算式区分から選択した控除対象仕入税額"
        '
        'pnlInput3Sub3x2x3
        '
        Me.pnlInput3Sub3x2x3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_2Keisanshiki37D)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_2Kingaku37x2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnAUnit1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnBUnit1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnCUnit1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnDUnit1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblKomokuBango36MaruKigo2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_2Kingaku37x1x2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_2Kingaku37x1x1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblKomokuBango37MaruKigo)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_2Kingaku37C)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_2Kingaku37B)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_2Kingaku37A)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_2Kingaku37D)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine97)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnD2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnD1)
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
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_2Kingaku37x1x3)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblKomokuBango37)
        Me.pnlInput3Sub3x2x3.Location = New System.Drawing.Point(1, 2276)
        Me.pnlInput3Sub3x2x3.Name = "pnlInput3Sub3x2x3"
        Me.pnlInput3Sub3x2x3.Size = New System.Drawing.Size(903, 85)
        Me.pnlInput3Sub3x2x3.TabIndex = 9
        '
        'txtFhyo5_2Keisanshiki37D
        '
        Me.txtFhyo5_2Keisanshiki37D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Keisanshiki37D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Keisanshiki37D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Keisanshiki37D.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtFhyo5_2Keisanshiki37D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFhyo5_2Keisanshiki37D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Keisanshiki37D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Keisanshiki37D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFhyo5_2Keisanshiki37D.Location = New System.Drawing.Point(259, 53)
        Me.txtFhyo5_2Keisanshiki37D.MaxValue = New Decimal(New Integer() {36, 0, 0, 0})
        Me.txtFhyo5_2Keisanshiki37D.MinValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.txtFhyo5_2Keisanshiki37D.Name = "txtFhyo5_2Keisanshiki37D"
        Me.txtFhyo5_2Keisanshiki37D.ReadOnly = True
        Me.txtFhyo5_2Keisanshiki37D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.Untab})
        Me.txtFhyo5_2Keisanshiki37D.Size = New System.Drawing.Size(38, 20)
        Me.txtFhyo5_2Keisanshiki37D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Keisanshiki37D.TabIndex = 155
        Me.txtFhyo5_2Keisanshiki37D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtFhyo5_2Keisanshiki37D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Keisanshiki37D.Value = Nothing
        '
        'lblFhyo5_2Kingaku37x2
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku37x2.Appearance = Appearance4
        Me.lblFhyo5_2Kingaku37x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku37x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku37x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku37x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku37x2.Location = New System.Drawing.Point(11, 63)
        Me.lblFhyo5_2Kingaku37x2.Name = "lblFhyo5_2Kingaku37x2"
        Me.lblFhyo5_2Kingaku37x2.Size = New System.Drawing.Size(296, 20)
        Me.lblFhyo5_2Kingaku37x2.TabIndex = 10
        Me.lblFhyo5_2Kingaku37x2.Tag = ""
        Me.lblFhyo5_2Kingaku37x2.Text = "の 内 か ら 選 択 し た 金 額"
        '
        'lblInput3Sub3x3x3KbnAUnit1
        '
        Me.lblInput3Sub3x3x3KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnAUnit1.Location = New System.Drawing.Point(458, 45)
        Me.lblInput3Sub3x3x3KbnAUnit1.Name = "lblInput3Sub3x3x3KbnAUnit1"
        Me.lblInput3Sub3x3x3KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnAUnit1.TabIndex = 1800
        Me.lblInput3Sub3x3x3KbnAUnit1.Text = "円"
        '
        'lblInput3Sub3x3x3KbnBUnit1
        '
        Me.lblInput3Sub3x3x3KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnBUnit1.Location = New System.Drawing.Point(601, 45)
        Me.lblInput3Sub3x3x3KbnBUnit1.Name = "lblInput3Sub3x3x3KbnBUnit1"
        Me.lblInput3Sub3x3x3KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnBUnit1.TabIndex = 1799
        Me.lblInput3Sub3x3x3KbnBUnit1.Text = "円"
        '
        'lblInput3Sub3x3x3KbnCUnit1
        '
        Me.lblInput3Sub3x3x3KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnCUnit1.Location = New System.Drawing.Point(744, 45)
        Me.lblInput3Sub3x3x3KbnCUnit1.Name = "lblInput3Sub3x3x3KbnCUnit1"
        Me.lblInput3Sub3x3x3KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnCUnit1.TabIndex = 1798
        Me.lblInput3Sub3x3x3KbnCUnit1.Text = "円"
        '
        'lblInput3Sub3x3x3KbnDUnit1
        '
        Me.lblInput3Sub3x3x3KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnDUnit1.Location = New System.Drawing.Point(887, 45)
        Me.lblInput3Sub3x3x3KbnDUnit1.Name = "lblInput3Sub3x3x3KbnDUnit1"
        Me.lblInput3Sub3x3x3KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnDUnit1.TabIndex = 1797
        Me.lblInput3Sub3x3x3KbnDUnit1.Text = "円"
        '
        'lblKomokuBango36MaruKigo2
        '
        Me.lblKomokuBango36MaruKigo2.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango36MaruKigo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango36MaruKigo2.IsEllipse = True
        Me.lblKomokuBango36MaruKigo2.Location = New System.Drawing.Point(220, 46)
        Me.lblKomokuBango36MaruKigo2.Name = "lblKomokuBango36MaruKigo2"
        Me.lblKomokuBango36MaruKigo2.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango36MaruKigo2.TabIndex = 805
        Me.lblKomokuBango36MaruKigo2.TabStop = False
        Me.lblKomokuBango36MaruKigo2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_2Kingaku37x1x2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku37x1x2.Appearance = Appearance5
        Me.lblFhyo5_2Kingaku37x1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku37x1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku37x1x2.Location = New System.Drawing.Point(218, 43)
        Me.lblFhyo5_2Kingaku37x1x2.Name = "lblFhyo5_2Kingaku37x1x2"
        Me.lblFhyo5_2Kingaku37x1x2.Size = New System.Drawing.Size(20, 24)
        Me.lblFhyo5_2Kingaku37x1x2.TabIndex = 804
        Me.lblFhyo5_2Kingaku37x1x2.Text = "36"
        '
        'lblFhyo5_2Kingaku37x1x1
        '
        Me.lblFhyo5_2Kingaku37x1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku37x1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFhyo5_2Kingaku37x1x1.Location = New System.Drawing.Point(11, 46)
        Me.lblFhyo5_2Kingaku37x1x1.Name = "lblFhyo5_2Kingaku37x1x1"
        Me.lblFhyo5_2Kingaku37x1x1.Size = New System.Drawing.Size(221, 20)
        Me.lblFhyo5_2Kingaku37x1x1.TabIndex = 803
        Me.lblFhyo5_2Kingaku37x1x1.Text = "選択可能な計算式区分（⑳～"
        '
        'lblKomokuBango37MaruKigo
        '
        Me.lblKomokuBango37MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango37MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango37MaruKigo.IsEllipse = True
        Me.lblKomokuBango37MaruKigo.Location = New System.Drawing.Point(313, 55)
        Me.lblKomokuBango37MaruKigo.Name = "lblKomokuBango37MaruKigo"
        Me.lblKomokuBango37MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango37MaruKigo.TabIndex = 801
        Me.lblKomokuBango37MaruKigo.TabStop = False
        Me.lblKomokuBango37MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtFhyo5_2Kingaku37C
        '
        Me.txtFhyo5_2Kingaku37C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku37C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku37C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Kingaku37C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku37C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37C.Location = New System.Drawing.Point(619, 56)
        Me.txtFhyo5_2Kingaku37C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku37C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku37C.Name = "txtFhyo5_2Kingaku37C"
        Me.txtFhyo5_2Kingaku37C.ReadOnly = True
        Me.txtFhyo5_2Kingaku37C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.Untab})
        Me.txtFhyo5_2Kingaku37C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku37C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37C.TabIndex = 158
        Me.txtFhyo5_2Kingaku37C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku37C.Value = Nothing
        '
        'txtFhyo5_2Kingaku37B
        '
        Me.txtFhyo5_2Kingaku37B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku37B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku37B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Kingaku37B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku37B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37B.Location = New System.Drawing.Point(476, 56)
        Me.txtFhyo5_2Kingaku37B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku37B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku37B.Name = "txtFhyo5_2Kingaku37B"
        Me.txtFhyo5_2Kingaku37B.ReadOnly = True
        Me.txtFhyo5_2Kingaku37B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.Untab})
        Me.txtFhyo5_2Kingaku37B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku37B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37B.TabIndex = 157
        Me.txtFhyo5_2Kingaku37B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku37B.Value = Nothing
        '
        'txtFhyo5_2Kingaku37A
        '
        Me.txtFhyo5_2Kingaku37A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku37A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku37A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Kingaku37A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku37A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37A.Location = New System.Drawing.Point(333, 56)
        Me.txtFhyo5_2Kingaku37A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku37A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku37A.Name = "txtFhyo5_2Kingaku37A"
        Me.txtFhyo5_2Kingaku37A.ReadOnly = True
        Me.txtFhyo5_2Kingaku37A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.Untab})
        Me.txtFhyo5_2Kingaku37A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku37A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37A.TabIndex = 156
        Me.txtFhyo5_2Kingaku37A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku37A.Value = Nothing
        '
        'txtFhyo5_2Kingaku37D
        '
        Me.txtFhyo5_2Kingaku37D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku37D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku37D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Kingaku37D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku37D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku37D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku37D.Location = New System.Drawing.Point(762, 56)
        Me.txtFhyo5_2Kingaku37D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku37D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku37D.Name = "txtFhyo5_2Kingaku37D"
        Me.txtFhyo5_2Kingaku37D.ReadOnly = True
        Me.txtFhyo5_2Kingaku37D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.Untab})
        Me.txtFhyo5_2Kingaku37D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku37D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku37D.TabIndex = 159
        Me.txtFhyo5_2Kingaku37D.TabStop = False
        Me.txtFhyo5_2Kingaku37D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku37D.Value = Nothing
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine97.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Portrait
        Me.JalnorexLine97.Location = New System.Drawing.Point(310, 43)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine97.TabIndex = 65
        Me.JalnorexLine97.TabStop = False
        '
        'lblInput3Sub3x3x3KbnD2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnD2.Appearance = Appearance3
        Me.lblInput3Sub3x3x3KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnD2.Location = New System.Drawing.Point(762, 22)
        Me.lblInput3Sub3x3x3KbnD2.Name = "lblInput3Sub3x3x3KbnD2"
        Me.lblInput3Sub3x3x3KbnD2.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x3KbnD2.TabIndex = 8
        Me.lblInput3Sub3x3x3KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub3x3x3KbnD1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnD1.Appearance = Appearance1
        Me.lblInput3Sub3x3x3KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnD1.Location = New System.Drawing.Point(762, 2)
        Me.lblInput3Sub3x3x3KbnD1.Name = "lblInput3Sub3x3x3KbnD1"
        Me.lblInput3Sub3x3x3KbnD1.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x3KbnD1.TabIndex = 7
        Me.lblInput3Sub3x3x3KbnD1.Text = "合計 Ｄ"
        '
        'lblInput3Sub3x3x3KbnC2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnC2.Appearance = Appearance2
        Me.lblInput3Sub3x3x3KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnC2.Location = New System.Drawing.Point(619, 22)
        Me.lblInput3Sub3x3x3KbnC2.Name = "lblInput3Sub3x3x3KbnC2"
        Me.lblInput3Sub3x3x3KbnC2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnC2.TabIndex = 6
        Me.lblInput3Sub3x3x3KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub3x3x3KbnC1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnC1.Appearance = Appearance6
        Me.lblInput3Sub3x3x3KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnC1.Location = New System.Drawing.Point(619, 2)
        Me.lblInput3Sub3x3x3KbnC1.Name = "lblInput3Sub3x3x3KbnC1"
    End Sub

End Class
