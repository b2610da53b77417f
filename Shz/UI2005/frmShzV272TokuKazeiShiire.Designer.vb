Partial Class frmShzV272TokuKazeiShiire
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKeta As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlFooter = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblShiharaiTaika63PerYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGokei63PerYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGokei4PerYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShisanjotoTaika63PerYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShisanjotoTaika4PerYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShiharaiTaika2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShiharaiTaika1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShisanjotoTaika2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShisanjotoTaika1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtShiharaiTaika63Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtShiharaiTaika10Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblGokei3PerYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShisanjotoTaika3PerYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtGokei10Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtGokei63Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtGokei4Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtGokei3Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine107 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lbl63PerBun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lbl4PerBun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtShisanjotoTaika10Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShisanjotoTaika63Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShisanjotoTaika4Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShisanjotoTaika3Per = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblGokei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lbl3PerBun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeihyojungaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lbl2oyobi3Uchi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKubun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku1_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHenkantaikaUchi3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblHenkantaikaUchi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHenkantaikaUchi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku4_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku4_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKojozeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeihyojungakuUchi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeihyojungakuUchi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku1_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeihyojungaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        lblKeta = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlFooter.SuspendLayout()
        CType(Me.txtShiharaiTaika63Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiTaika10Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei10Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei63Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei4Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei3Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisanjotoTaika10Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisanjotoTaika63Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisanjotoTaika4Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShisanjotoTaika3Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        CType(Me.txtKingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 2
        '
        'lblKeta
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        lblKeta.Appearance = Appearance2
        lblKeta.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKeta.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKeta.Location = New System.Drawing.Point(607, 3)
        lblKeta.Name = "lblKeta"
        lblKeta.Size = New System.Drawing.Size(196, 20)
        lblKeta.TabIndex = 589
        lblKeta.Text = "     十兆 千百十 億千百 十万千 百十一円"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(392, 16)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "特定課税仕入れがある場合の課税標準額等の内訳書"
        '
        'pnlFooter
        '
        Me.pnlFooter.Controls.Add(Me.lblShiharaiTaika63PerYen)
        Me.pnlFooter.Controls.Add(Me.lblGokei63PerYen)
        Me.pnlFooter.Controls.Add(Me.lblGokei4PerYen)
        Me.pnlFooter.Controls.Add(Me.lblShisanjotoTaika63PerYen)
        Me.pnlFooter.Controls.Add(Me.lblShisanjotoTaika4PerYen)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine39)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine38)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine37)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine36)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine35)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine34)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine33)
        Me.pnlFooter.Controls.Add(Me.lblShiharaiTaika2)
        Me.pnlFooter.Controls.Add(Me.lblShiharaiTaika1)
        Me.pnlFooter.Controls.Add(Me.lblShisanjotoTaika2)
        Me.pnlFooter.Controls.Add(Me.lblShisanjotoTaika1)
        Me.pnlFooter.Controls.Add(Me.txtShiharaiTaika63Per)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine25)
        Me.pnlFooter.Controls.Add(Me.txtShiharaiTaika10Per)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine24)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine23)
        Me.pnlFooter.Controls.Add(Me.lblGokei3PerYen)
        Me.pnlFooter.Controls.Add(Me.lblShisanjotoTaika3PerYen)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine22)
        Me.pnlFooter.Controls.Add(Me.txtGokei10Per)
        Me.pnlFooter.Controls.Add(Me.txtGokei63Per)
        Me.pnlFooter.Controls.Add(Me.txtGokei4Per)
        Me.pnlFooter.Controls.Add(Me.txtGokei3Per)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine21)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine20)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine19)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine18)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine107)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine13)
        Me.pnlFooter.Controls.Add(Me.lbl63PerBun)
        Me.pnlFooter.Controls.Add(Me.lbl4PerBun)
        Me.pnlFooter.Controls.Add(Me.txtShisanjotoTaika10Per)
        Me.pnlFooter.Controls.Add(Me.txtShisanjotoTaika63Per)
        Me.pnlFooter.Controls.Add(Me.txtShisanjotoTaika4Per)
        Me.pnlFooter.Controls.Add(Me.txtShisanjotoTaika3Per)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine17)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine16)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine15)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine14)
        Me.pnlFooter.Controls.Add(Me.lblGokei)
        Me.pnlFooter.Controls.Add(Me.lbl3PerBun)
        Me.pnlFooter.Controls.Add(Me.lblKazeihyojungaku2)
        Me.pnlFooter.Controls.Add(Me.lbl2oyobi3Uchi)
        Me.pnlFooter.Controls.Add(Me.lblKubun)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine12)
        Me.pnlFooter.Location = New System.Drawing.Point(16, 309)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(808, 198)
        Me.pnlFooter.TabIndex = 1
        '
        'lblShiharaiTaika63PerYen
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblShiharaiTaika63PerYen.Appearance = Appearance1
        Me.lblShiharaiTaika63PerYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShiharaiTaika63PerYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaiTaika63PerYen.JustifyPaddingLeft = 1
        Me.lblShiharaiTaika63PerYen.JustifyPaddingRight = 1
        Me.lblShiharaiTaika63PerYen.Location = New System.Drawing.Point(618, 99)
        Me.lblShiharaiTaika63PerYen.Name = "lblShiharaiTaika63PerYen"
        Me.lblShiharaiTaika63PerYen.Size = New System.Drawing.Size(30, 12)
        Me.lblShiharaiTaika63PerYen.TabIndex = 1150
        Me.lblShiharaiTaika63PerYen.Text = "円"
        '
        'lblGokei63PerYen
        '
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblGokei63PerYen.Appearance = Appearance14
        Me.lblGokei63PerYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGokei63PerYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokei63PerYen.JustifyFull = True
        Me.lblGokei63PerYen.JustifyPaddingLeft = 1
        Me.lblGokei63PerYen.JustifyPaddingRight = 1
        Me.lblGokei63PerYen.Location = New System.Drawing.Point(618, 152)
        Me.lblGokei63PerYen.Name = "lblGokei63PerYen"
        Me.lblGokei63PerYen.Size = New System.Drawing.Size(30, 12)
        Me.lblGokei63PerYen.TabIndex = 1149
        Me.lblGokei63PerYen.Text = "千円"
        '
        'lblGokei4PerYen
        '
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Bottom"
        Me.lblGokei4PerYen.Appearance = Appearance19
        Me.lblGokei4PerYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGokei4PerYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokei4PerYen.JustifyFull = True
        Me.lblGokei4PerYen.JustifyPaddingLeft = 1
        Me.lblGokei4PerYen.JustifyPaddingRight = 1
        Me.lblGokei4PerYen.Location = New System.Drawing.Point(461, 152)
        Me.lblGokei4PerYen.Name = "lblGokei4PerYen"
        Me.lblGokei4PerYen.Size = New System.Drawing.Size(30, 12)
        Me.lblGokei4PerYen.TabIndex = 1148
        Me.lblGokei4PerYen.Text = "千円"
        '
        'lblShisanjotoTaika63PerYen
        '
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Bottom"
        Me.lblShisanjotoTaika63PerYen.Appearance = Appearance15
        Me.lblShisanjotoTaika63PerYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanjotoTaika63PerYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanjotoTaika63PerYen.JustifyPaddingLeft = 1
        Me.lblShisanjotoTaika63PerYen.JustifyPaddingRight = 1
        Me.lblShisanjotoTaika63PerYen.Location = New System.Drawing.Point(618, 47)
        Me.lblShisanjotoTaika63PerYen.Name = "lblShisanjotoTaika63PerYen"
        Me.lblShisanjotoTaika63PerYen.Size = New System.Drawing.Size(30, 12)
        Me.lblShisanjotoTaika63PerYen.TabIndex = 1146
        Me.lblShisanjotoTaika63PerYen.Text = "円"
        '
        'lblShisanjotoTaika4PerYen
        '
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lblShisanjotoTaika4PerYen.Appearance = Appearance17
        Me.lblShisanjotoTaika4PerYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanjotoTaika4PerYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanjotoTaika4PerYen.JustifyPaddingLeft = 1
        Me.lblShisanjotoTaika4PerYen.JustifyPaddingRight = 1
        Me.lblShisanjotoTaika4PerYen.Location = New System.Drawing.Point(461, 47)
        Me.lblShisanjotoTaika4PerYen.Name = "lblShisanjotoTaika4PerYen"
        Me.lblShisanjotoTaika4PerYen.Size = New System.Drawing.Size(30, 12)
        Me.lblShisanjotoTaika4PerYen.TabIndex = 1145
        Me.lblShisanjotoTaika4PerYen.Text = "円"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine39.Location = New System.Drawing.Point(22, 40)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(679, 1)
        Me.JalnorexLine39.TabIndex = 1144
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine38.Location = New System.Drawing.Point(41, 40)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 156)
        Me.JalnorexLine38.TabIndex = 1143
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine37.Location = New System.Drawing.Point(178, 1)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 196)
        Me.JalnorexLine37.TabIndex = 1142
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine36.Location = New System.Drawing.Point(649, 1)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 195)
        Me.JalnorexLine36.TabIndex = 1141
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine35.Location = New System.Drawing.Point(492, 1)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 195)
        Me.JalnorexLine35.TabIndex = 1140
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine34.Location = New System.Drawing.Point(21, 1)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 195)
        Me.JalnorexLine34.TabIndex = 1139
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine33.Location = New System.Drawing.Point(335, 1)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 195)
        Me.JalnorexLine33.TabIndex = 1138
        Me.JalnorexLine33.TabStop = False
        '
        'lblShiharaiTaika2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblShiharaiTaika2.Appearance = Appearance13
        Me.lblShiharaiTaika2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShiharaiTaika2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaiTaika2.JustifyFull = True
        Me.lblShiharaiTaika2.JustifyPaddingLeft = 1
        Me.lblShiharaiTaika2.JustifyPaddingRight = 1
        Me.lblShiharaiTaika2.Location = New System.Drawing.Point(42, 117)
        Me.lblShiharaiTaika2.Name = "lblShiharaiTaika2"
        Me.lblShiharaiTaika2.Size = New System.Drawing.Size(136, 21)
        Me.lblShiharaiTaika2.TabIndex = 1136
        Me.lblShiharaiTaika2.Text = "係る支払対価の額"
        '
        'lblShiharaiTaika1
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblShiharaiTaika1.Appearance = Appearance31
        Me.lblShiharaiTaika1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShiharaiTaika1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaiTaika1.JustifyFull = True
        Me.lblShiharaiTaika1.JustifyPaddingLeft = 1
        Me.lblShiharaiTaika1.JustifyPaddingRight = 1
        Me.lblShiharaiTaika1.Location = New System.Drawing.Point(42, 98)
        Me.lblShiharaiTaika1.Name = "lblShiharaiTaika1"
        Me.lblShiharaiTaika1.Size = New System.Drawing.Size(136, 21)
        Me.lblShiharaiTaika1.TabIndex = 1135
        Me.lblShiharaiTaika1.Text = "特定課税仕入れに"
        '
        'lblShisanjotoTaika2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShisanjotoTaika2.Appearance = Appearance3
        Me.lblShisanjotoTaika2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanjotoTaika2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanjotoTaika2.JustifyFull = True
        Me.lblShisanjotoTaika2.JustifyPaddingLeft = 1
        Me.lblShisanjotoTaika2.JustifyPaddingRight = 1
        Me.lblShisanjotoTaika2.Location = New System.Drawing.Point(42, 67)
        Me.lblShisanjotoTaika2.Name = "lblShisanjotoTaika2"
        Me.lblShisanjotoTaika2.Size = New System.Drawing.Size(136, 18)
        Me.lblShisanjotoTaika2.TabIndex = 1134
        Me.lblShisanjotoTaika2.Text = "等の対価の額"
        '
        'lblShisanjotoTaika1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblShisanjotoTaika1.Appearance = Appearance4
        Me.lblShisanjotoTaika1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanjotoTaika1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanjotoTaika1.JustifyFull = True
        Me.lblShisanjotoTaika1.JustifyPaddingLeft = 1
        Me.lblShisanjotoTaika1.JustifyPaddingRight = 1
        Me.lblShisanjotoTaika1.Location = New System.Drawing.Point(42, 45)
        Me.lblShisanjotoTaika1.Name = "lblShisanjotoTaika1"
        Me.lblShisanjotoTaika1.Size = New System.Drawing.Size(136, 21)
        Me.lblShisanjotoTaika1.TabIndex = 1133
        Me.lblShisanjotoTaika1.Text = "課税資産の譲渡"
        '
        'txtShiharaiTaika63Per
        '
        Me.txtShiharaiTaika63Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiharaiTaika63Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiTaika63Per.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtShiharaiTaika63Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiharaiTaika63Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShiharaiTaika63Per.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiTaika63Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiTaika63Per.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShiharaiTaika63Per.Location = New System.Drawing.Point(498, 113)
        Me.txtShiharaiTaika63Per.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiharaiTaika63Per.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiharaiTaika63Per.Name = "txtShiharaiTaika63Per"
        Me.txtShiharaiTaika63Per.ReadOnly = True
        Me.txtShiharaiTaika63Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiharaiTaika63Per.Size = New System.Drawing.Size(147, 25)
        Me.txtShiharaiTaika63Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiTaika63Per.TabIndex = 4
        Me.txtShiharaiTaika63Per.TabStop = False
        Me.txtShiharaiTaika63Per.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiharaiTaika63Per.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine25.Location = New System.Drawing.Point(492, 92)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(158, 53)
        Me.JalnorexLine25.TabIndex = 1131
        Me.JalnorexLine25.TabStop = False
        '
        'txtShiharaiTaika10Per
        '
        Me.txtShiharaiTaika10Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiharaiTaika10Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiTaika10Per.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtShiharaiTaika10Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiharaiTaika10Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShiharaiTaika10Per.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiTaika10Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiTaika10Per.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShiharaiTaika10Per.Location = New System.Drawing.Point(656, 113)
        Me.txtShiharaiTaika10Per.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiharaiTaika10Per.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiharaiTaika10Per.Name = "txtShiharaiTaika10Per"
        Me.txtShiharaiTaika10Per.ReadOnly = True
        Me.txtShiharaiTaika10Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiharaiTaika10Per.Size = New System.Drawing.Size(147, 25)
        Me.txtShiharaiTaika10Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiTaika10Per.TabIndex = 5
        Me.txtShiharaiTaika10Per.TabStop = False
        Me.txtShiharaiTaika10Per.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiharaiTaika10Per.Value = Nothing
        Me.txtShiharaiTaika10Per.Visible = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine24.Location = New System.Drawing.Point(41, 92)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(138, 53)
        Me.JalnorexLine24.TabIndex = 1128
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine23.Location = New System.Drawing.Point(41, 40)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(138, 53)
        Me.JalnorexLine23.TabIndex = 1127
        Me.JalnorexLine23.TabStop = False
        '
        'lblGokei3PerYen
        '
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Bottom"
        Me.lblGokei3PerYen.Appearance = Appearance16
        Me.lblGokei3PerYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGokei3PerYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokei3PerYen.JustifyPaddingLeft = 1
        Me.lblGokei3PerYen.JustifyPaddingRight = 1
        Me.lblGokei3PerYen.Location = New System.Drawing.Point(304, 152)
        Me.lblGokei3PerYen.Name = "lblGokei3PerYen"
        Me.lblGokei3PerYen.Size = New System.Drawing.Size(30, 12)
        Me.lblGokei3PerYen.TabIndex = 1126
        Me.lblGokei3PerYen.Text = "千円"
        '
        'lblShisanjotoTaika3PerYen
        '
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Bottom"
        Me.lblShisanjotoTaika3PerYen.Appearance = Appearance18
        Me.lblShisanjotoTaika3PerYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanjotoTaika3PerYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanjotoTaika3PerYen.JustifyPaddingLeft = 1
        Me.lblShisanjotoTaika3PerYen.JustifyPaddingRight = 1
        Me.lblShisanjotoTaika3PerYen.Location = New System.Drawing.Point(304, 47)
        Me.lblShisanjotoTaika3PerYen.Name = "lblShisanjotoTaika3PerYen"
        Me.lblShisanjotoTaika3PerYen.Size = New System.Drawing.Size(30, 12)
        Me.lblShisanjotoTaika3PerYen.TabIndex = 1125
        Me.lblShisanjotoTaika3PerYen.Text = "円"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine22.Location = New System.Drawing.Point(649, 92)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(158, 53)
        Me.JalnorexLine22.TabIndex = 1124
        Me.JalnorexLine22.TabStop = False
        '
        'txtGokei10Per
        '
        Me.txtGokei10Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei10Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei10Per.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtGokei10Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei10Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei10Per.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei10Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei10Per.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei10Per.Location = New System.Drawing.Point(656, 166)
        Me.txtGokei10Per.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtGokei10Per.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtGokei10Per.Name = "txtGokei10Per"
        Me.txtGokei10Per.ReadOnly = True
        Me.txtGokei10Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGokei10Per.Size = New System.Drawing.Size(147, 25)
        Me.txtGokei10Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei10Per.TabIndex = 9
        Me.txtGokei10Per.TabStop = False
        Me.txtGokei10Per.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei10Per.Value = Nothing
        Me.txtGokei10Per.Visible = False
        '
        'txtGokei63Per
        '
        Me.txtGokei63Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei63Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei63Per.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtGokei63Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei63Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei63Per.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei63Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei63Per.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei63Per.Location = New System.Drawing.Point(498, 166)
        Me.txtGokei63Per.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtGokei63Per.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtGokei63Per.Name = "txtGokei63Per"
        Me.txtGokei63Per.ReadOnly = True
        Me.txtGokei63Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGokei63Per.Size = New System.Drawing.Size(147, 25)
        Me.txtGokei63Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei63Per.TabIndex = 8
        Me.txtGokei63Per.TabStop = False
        Me.txtGokei63Per.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei63Per.Value = Nothing
        '
        'txtGokei4Per
        '
        Me.txtGokei4Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei4Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei4Per.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtGokei4Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei4Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei4Per.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei4Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei4Per.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei4Per.Location = New System.Drawing.Point(341, 166)
        Me.txtGokei4Per.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtGokei4Per.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtGokei4Per.Name = "txtGokei4Per"
        Me.txtGokei4Per.ReadOnly = True
        Me.txtGokei4Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGokei4Per.Size = New System.Drawing.Size(147, 25)
        Me.txtGokei4Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei4Per.TabIndex = 7
        Me.txtGokei4Per.TabStop = False
        Me.txtGokei4Per.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei4Per.Value = Nothing
        '
        'txtGokei3Per
        '
        Me.txtGokei3Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei3Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei3Per.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtGokei3Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei3Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei3Per.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei3Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei3Per.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei3Per.Location = New System.Drawing.Point(184, 166)
        Me.txtGokei3Per.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtGokei3Per.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtGokei3Per.Name = "txtGokei3Per"
        Me.txtGokei3Per.ReadOnly = True
        Me.txtGokei3Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGokei3Per.Size = New System.Drawing.Size(147, 25)
        Me.txtGokei3Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei3Per.TabIndex = 6
        Me.txtGokei3Per.TabStop = False
        Me.txtGokei3Per.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei3Per.Value = Nothing
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine21.Location = New System.Drawing.Point(649, 144)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(158, 53)
        Me.JalnorexLine21.TabIndex = 1117
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine20.Location = New System.Drawing.Point(492, 144)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(158, 53)
        Me.JalnorexLine20.TabIndex = 1116
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine19.Location = New System.Drawing.Point(335, 144)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(158, 53)
        Me.JalnorexLine19.TabIndex = 1115
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine18.Location = New System.Drawing.Point(337, 93)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(156, 51)
        Me.JalnorexLine18.TabIndex = 1114
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine107.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine107.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine107.Location = New System.Drawing.Point(178, 93)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(158, 51)
        Me.JalnorexLine107.TabIndex = 1113
        Me.JalnorexLine107.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine13.Location = New System.Drawing.Point(178, 144)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(158, 53)
        Me.JalnorexLine13.TabIndex = 631
        Me.JalnorexLine13.TabStop = False
        '
        'lbl63PerBun
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lbl63PerBun.Appearance = Appearance32
        Me.lbl63PerBun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl63PerBun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl63PerBun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl63PerBun.JustifyPaddingLeft = 10
        Me.lbl63PerBun.JustifyPaddingRight = 10
        Me.lbl63PerBun.Location = New System.Drawing.Point(492, 1)
        Me.lbl63PerBun.Name = "lbl63PerBun"
        Me.lbl63PerBun.Size = New System.Drawing.Size(158, 40)
        Me.lbl63PerBun.TabIndex = 628
        Me.lbl63PerBun.Text = "6.3%分"
        '
        'lbl4PerBun
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lbl4PerBun.Appearance = Appearance33
        Me.lbl4PerBun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl4PerBun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl4PerBun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4PerBun.JustifyPaddingLeft = 10
        Me.lbl4PerBun.JustifyPaddingRight = 10
        Me.lbl4PerBun.Location = New System.Drawing.Point(335, 1)
        Me.lbl4PerBun.Name = "lbl4PerBun"
        Me.lbl4PerBun.Size = New System.Drawing.Size(158, 40)
        Me.lbl4PerBun.TabIndex = 627
        Me.lbl4PerBun.Text = "4%分"
        '
        'txtShisanjotoTaika10Per
        '
        Me.txtShisanjotoTaika10Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShisanjotoTaika10Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShisanjotoTaika10Per.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtShisanjotoTaika10Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShisanjotoTaika10Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShisanjotoTaika10Per.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanjotoTaika10Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisanjotoTaika10Per.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShisanjotoTaika10Per.Location = New System.Drawing.Point(656, 61)
        Me.txtShisanjotoTaika10Per.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShisanjotoTaika10Per.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShisanjotoTaika10Per.Name = "txtShisanjotoTaika10Per"
        Me.txtShisanjotoTaika10Per.ReadOnly = True
        Me.txtShisanjotoTaika10Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShisanjotoTaika10Per.Size = New System.Drawing.Size(147, 25)
        Me.txtShisanjotoTaika10Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanjotoTaika10Per.TabIndex = 3
        Me.txtShisanjotoTaika10Per.TabStop = False
        Me.txtShisanjotoTaika10Per.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShisanjotoTaika10Per.Value = Nothing
        Me.txtShisanjotoTaika10Per.Visible = False
        '
        'txtShisanjotoTaika63Per
        '
        Me.txtShisanjotoTaika63Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShisanjotoTaika63Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShisanjotoTaika63Per.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtShisanjotoTaika63Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShisanjotoTaika63Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShisanjotoTaika63Per.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanjotoTaika63Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisanjotoTaika63Per.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShisanjotoTaika63Per.Location = New System.Drawing.Point(498, 61)
        Me.txtShisanjotoTaika63Per.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShisanjotoTaika63Per.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShisanjotoTaika63Per.Name = "txtShisanjotoTaika63Per"
        Me.txtShisanjotoTaika63Per.ReadOnly = True
        Me.txtShisanjotoTaika63Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShisanjotoTaika63Per.Size = New System.Drawing.Size(147, 25)
        Me.txtShisanjotoTaika63Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanjotoTaika63Per.TabIndex = 2
        Me.txtShisanjotoTaika63Per.TabStop = False
        Me.txtShisanjotoTaika63Per.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShisanjotoTaika63Per.Value = Nothing
        '
        'txtShisanjotoTaika4Per
        '
        Me.txtShisanjotoTaika4Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShisanjotoTaika4Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShisanjotoTaika4Per.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtShisanjotoTaika4Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShisanjotoTaika4Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShisanjotoTaika4Per.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanjotoTaika4Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisanjotoTaika4Per.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShisanjotoTaika4Per.Location = New System.Drawing.Point(341, 61)
        Me.txtShisanjotoTaika4Per.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShisanjotoTaika4Per.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShisanjotoTaika4Per.Name = "txtShisanjotoTaika4Per"
        Me.txtShisanjotoTaika4Per.ReadOnly = True
        Me.txtShisanjotoTaika4Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShisanjotoTaika4Per.Size = New System.Drawing.Size(147, 25)
        Me.txtShisanjotoTaika4Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanjotoTaika4Per.TabIndex = 1
        Me.txtShisanjotoTaika4Per.TabStop = False
        Me.txtShisanjotoTaika4Per.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShisanjotoTaika4Per.Value = Nothing
        '
        'txtShisanjotoTaika3Per
        '
        Me.txtShisanjotoTaika3Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShisanjotoTaika3Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShisanjotoTaika3Per.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtShisanjotoTaika3Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShisanjotoTaika3Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShisanjotoTaika3Per.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanjotoTaika3Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisanjotoTaika3Per.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShisanjotoTaika3Per.Location = New System.Drawing.Point(184, 61)
        Me.txtShisanjotoTaika3Per.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShisanjotoTaika3Per.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShisanjotoTaika3Per.Name = "txtShisanjotoTaika3Per"
        Me.txtShisanjotoTaika3Per.ReadOnly = True
        Me.txtShisanjotoTaika3Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShisanjotoTaika3Per.Size = New System.Drawing.Size(147, 25)
        Me.txtShisanjotoTaika3Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanjotoTaika3Per.TabIndex = 0
        Me.txtShisanjotoTaika3Per.TabStop = False
        Me.txtShisanjotoTaika3Per.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShisanjotoTaika3Per.Value = Nothing
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine17.Location = New System.Drawing.Point(492, 40)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(158, 53)
        Me.JalnorexLine17.TabIndex = 623
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine16.Location = New System.Drawing.Point(335, 40)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(158, 53)
        Me.JalnorexLine16.TabIndex = 622
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine15.Location = New System.Drawing.Point(178, 40)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(158, 53)
        Me.JalnorexLine15.TabIndex = 621
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine14.Location = New System.Drawing.Point(649, 40)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(158, 53)
        Me.JalnorexLine14.TabIndex = 620
        Me.JalnorexLine14.TabStop = False
        '
        'lblGokei
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblGokei.Appearance = Appearance24
        Me.lblGokei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGokei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokei.JustifyPaddingLeft = 10
        Me.lblGokei.JustifyPaddingRight = 10
        Me.lblGokei.Location = New System.Drawing.Point(41, 144)
        Me.lblGokei.Name = "lblGokei"
        Me.lblGokei.Size = New System.Drawing.Size(138, 53)
        Me.lblGokei.TabIndex = 611
        Me.lblGokei.Text = "合　　　計"
        '
        'lbl3PerBun
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lbl3PerBun.Appearance = Appearance39
        Me.lbl3PerBun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl3PerBun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl3PerBun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl3PerBun.JustifyPaddingLeft = 10
        Me.lbl3PerBun.JustifyPaddingRight = 10
        Me.lbl3PerBun.Location = New System.Drawing.Point(178, 1)
        Me.lbl3PerBun.Name = "lbl3PerBun"
        Me.lbl3PerBun.Size = New System.Drawing.Size(158, 40)
        Me.lbl3PerBun.TabIndex = 608
        Me.lbl3PerBun.Text = "3%分"
        '
        'lblKazeihyojungaku2
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKazeihyojungaku2.Appearance = Appearance40
        Me.lblKazeihyojungaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeihyojungaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeihyojungaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeihyojungaku2.Location = New System.Drawing.Point(21, 40)
        Me.lblKazeihyojungaku2.Name = "lblKazeihyojungaku2"
        Me.lblKazeihyojungaku2.Size = New System.Drawing.Size(21, 157)
        Me.lblKazeihyojungaku2.TabIndex = 607
        Me.lblKazeihyojungaku2.Text = "課税標準額"
        '
        'lbl2oyobi3Uchi
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lbl2oyobi3Uchi.Appearance = Appearance20
        Me.lbl2oyobi3Uchi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl2oyobi3Uchi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl2oyobi3Uchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2oyobi3Uchi.Location = New System.Drawing.Point(1, 1)
        Me.lbl2oyobi3Uchi.Name = "lbl2oyobi3Uchi"
        Me.lbl2oyobi3Uchi.Size = New System.Drawing.Size(21, 196)
        Me.lbl2oyobi3Uchi.TabIndex = 606
        Me.lbl2oyobi3Uchi.Text = "②及び③の内訳"
        '
        'lblKubun
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKubun.Appearance = Appearance22
        Me.lblKubun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKubun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKubun.JustifyPaddingLeft = 1
        Me.lblKubun.JustifyPaddingRight = 1
        Me.lblKubun.Location = New System.Drawing.Point(21, 1)
        Me.lblKubun.Name = "lblKubun"
        Me.lblKubun.Size = New System.Drawing.Size(158, 40)
        Me.lblKubun.TabIndex = 605
        Me.lblKubun.Text = "区　　　分"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(808, 198)
        Me.JalnorexLine12.TabIndex = 604
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(808, 257)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine6.Location = New System.Drawing.Point(602, 21)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(205, 40)
        Me.JalnorexLine6.TabIndex = 47
        Me.JalnorexLine6.TabStop = False
        '
        'lblKingaku1No
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKingaku1No.Appearance = Appearance5
        Me.lblKingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku1No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku1No.Location = New System.Drawing.Point(582, 1)
        Me.lblKingaku1No.Name = "lblKingaku1No"
        Me.lblKingaku1No.Size = New System.Drawing.Size(21, 60)
        Me.lblKingaku1No.TabIndex = 46
        Me.lblKingaku1No.Text = "①"
        '
        'lblKingaku1_1
        '
        Appearance38.TextVAlignAsString = "Bottom"
        Me.lblKingaku1_1.Appearance = Appearance38
        Me.lblKingaku1_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku1_1.JustifyFull = True
        Me.lblKingaku1_1.JustifyPaddingLeft = 10
        Me.lblKingaku1_1.JustifyPaddingRight = 10
        Me.lblKingaku1_1.Location = New System.Drawing.Point(24, 4)
        Me.lblKingaku1_1.Name = "lblKingaku1_1"
        Me.lblKingaku1_1.Size = New System.Drawing.Size(556, 29)
        Me.lblKingaku1_1.TabIndex = 49
        Me.lblKingaku1_1.Text = "課税標準額"
        '
        'lblKingaku2
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKingaku2.Appearance = Appearance21
        Me.lblKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku2.JustifyFull = True
        Me.lblKingaku2.JustifyPaddingLeft = 10
        Me.lblKingaku2.JustifyPaddingRight = 10
        Me.lblKingaku2.Location = New System.Drawing.Point(173, 60)
        Me.lblKingaku2.Name = "lblKingaku2"
        Me.lblKingaku2.Size = New System.Drawing.Size(410, 40)
        Me.lblKingaku2.TabIndex = 50
        Me.lblKingaku2.Text = "課税資産の譲渡等の対価の額"
        '
        'lblKingaku3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKingaku3.Appearance = Appearance6
        Me.lblKingaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku3.JustifyFull = True
        Me.lblKingaku3.JustifyPaddingLeft = 10
        Me.lblKingaku3.JustifyPaddingRight = 10
        Me.lblKingaku3.Location = New System.Drawing.Point(173, 99)
        Me.lblKingaku3.Name = "lblKingaku3"
        Me.lblKingaku3.Size = New System.Drawing.Size(410, 40)
        Me.lblKingaku3.TabIndex = 51
        Me.lblKingaku3.Text = "特定課税仕入れに係る支払対価の額"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine4.Location = New System.Drawing.Point(602, 60)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(205, 40)
        Me.JalnorexLine4.TabIndex = 55
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine5.Location = New System.Drawing.Point(602, 99)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(205, 40)
        Me.JalnorexLine5.TabIndex = 56
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine7.Location = New System.Drawing.Point(602, 138)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(205, 40)
        Me.JalnorexLine7.TabIndex = 57
        Me.JalnorexLine7.TabStop = False
        '
        'lblKingaku2No
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKingaku2No.Appearance = Appearance7
        Me.lblKingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku2No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku2No.Location = New System.Drawing.Point(582, 60)
        Me.lblKingaku2No.Name = "lblKingaku2No"
        Me.lblKingaku2No.Size = New System.Drawing.Size(21, 40)
        Me.lblKingaku2No.TabIndex = 58
        Me.lblKingaku2No.Text = "②"
        '
        'lblKingaku3No
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblKingaku3No.Appearance = Appearance28
        Me.lblKingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku3No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku3No.Location = New System.Drawing.Point(582, 99)
        Me.lblKingaku3No.Name = "lblKingaku3No"
        Me.lblKingaku3No.Size = New System.Drawing.Size(21, 40)
        Me.lblKingaku3No.TabIndex = 59
        Me.lblKingaku3No.Text = "③"
        '
        'lblKingaku4No
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKingaku4No.Appearance = Appearance12
        Me.lblKingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku4No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku4No.Location = New System.Drawing.Point(582, 138)
        Me.lblKingaku4No.Name = "lblKingaku4No"
        Me.lblKingaku4No.Size = New System.Drawing.Size(21, 40)
        Me.lblKingaku4No.TabIndex = 60
        Me.lblKingaku4No.Text = "④"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine8.Location = New System.Drawing.Point(602, 177)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(205, 40)
        Me.JalnorexLine8.TabIndex = 61
        Me.JalnorexLine8.TabStop = False
        '
        'lblKingaku5No
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblKingaku5No.Appearance = Appearance34
        Me.lblKingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku5No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku5No.Location = New System.Drawing.Point(582, 177)
        Me.lblKingaku5No.Name = "lblKingaku5No"
        Me.lblKingaku5No.Size = New System.Drawing.Size(21, 40)
        Me.lblKingaku5No.TabIndex = 62
        Me.lblKingaku5No.Text = "⑤"
        '
        'lblKingaku6No
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKingaku6No.Appearance = Appearance23
        Me.lblKingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku6No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku6No.Location = New System.Drawing.Point(582, 216)
        Me.lblKingaku6No.Name = "lblKingaku6No"
        Me.lblKingaku6No.Size = New System.Drawing.Size(21, 40)
        Me.lblKingaku6No.TabIndex = 64
        Me.lblKingaku6No.Text = "⑥"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine10.Location = New System.Drawing.Point(602, 216)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(205, 40)
        Me.JalnorexLine10.TabIndex = 65
        Me.JalnorexLine10.TabStop = False
        '
        'txtKingaku2
        '
        Me.txtKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku2.Location = New System.Drawing.Point(621, 67)
        Me.txtKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku2.Name = "txtKingaku2"
        Me.txtKingaku2.ReadOnly = True
        Me.txtKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku2.Size = New System.Drawing.Size(167, 25)
        Me.txtKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku2.TabIndex = 1
        Me.txtKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku2.Value = Nothing
        '
        'txtKingaku1
        '
        Me.txtKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtKingaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku1.Location = New System.Drawing.Point(621, 29)
        Me.txtKingaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku1.Name = "txtKingaku1"
        Me.txtKingaku1.ReadOnly = True
        Me.txtKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku1.Size = New System.Drawing.Size(167, 25)
        Me.txtKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku1.TabIndex = 0
        Me.txtKingaku1.TabStop = False
        Me.txtKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku1.Value = Nothing
        '
        'txtKingaku4
        '
        Me.txtKingaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku4.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtKingaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku4.Location = New System.Drawing.Point(621, 146)
        Me.txtKingaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku4.Name = "txtKingaku4"
        Me.txtKingaku4.ReadOnly = True
        Me.txtKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku4.Size = New System.Drawing.Size(167, 25)
        Me.txtKingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku4.TabIndex = 3
        Me.txtKingaku4.TabStop = False
        Me.txtKingaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku4.Value = Nothing
        '
        'txtKingaku3
        '
        Me.txtKingaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku3.Location = New System.Drawing.Point(621, 107)
        Me.txtKingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku3.Name = "txtKingaku3"
        Me.txtKingaku3.ReadOnly = True
        Me.txtKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku3.Size = New System.Drawing.Size(167, 25)
        Me.txtKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku3.TabIndex = 2
        Me.txtKingaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku3.Value = Nothing
        '
        'pnlHeader
        '
        Me.pnlHeader.AutoScroll = True
        Me.pnlHeader.Controls.Add(Me.JalnorexLine40)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine32)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine31)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine30)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine29)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine28)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine27)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine26)
        Me.pnlHeader.Controls.Add(Me.lblKingaku6No)
        Me.pnlHeader.Controls.Add(Me.lblKingaku5No)
        Me.pnlHeader.Controls.Add(Me.lblHenkantaikaUchi3)
        Me.pnlHeader.Controls.Add(Me.txtKingaku6)
        Me.pnlHeader.Controls.Add(Me.txtKingaku5)
        Me.pnlHeader.Controls.Add(Me.txtKingaku1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine6)
        Me.pnlHeader.Controls.Add(Me.lblHenkantaikaUchi2)
        Me.pnlHeader.Controls.Add(Me.lblHenkantaikaUchi1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine2)
        Me.pnlHeader.Controls.Add(Me.lblKingaku6)
        Me.pnlHeader.Controls.Add(Me.lblKingaku5)
        Me.pnlHeader.Controls.Add(Me.lblKingaku4_2)
        Me.pnlHeader.Controls.Add(Me.lblKingaku4_1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine11)
        Me.pnlHeader.Controls.Add(Me.lblKojozeigaku)
        Me.pnlHeader.Controls.Add(Me.lblKazeihyojungakuUchi2)
        Me.pnlHeader.Controls.Add(Me.lblKazeihyojungakuUchi1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine9)
        Me.pnlHeader.Controls.Add(lblKeta)
        Me.pnlHeader.Controls.Add(Me.lblKingaku1_2)
        Me.pnlHeader.Controls.Add(Me.lblKingaku1_1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine3)
        Me.pnlHeader.Controls.Add(Me.lblKazeihyojungaku1)
        Me.pnlHeader.Controls.Add(Me.txtKingaku3)
        Me.pnlHeader.Controls.Add(Me.txtKingaku4)
        Me.pnlHeader.Controls.Add(Me.txtKingaku2)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine10)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine8)
        Me.pnlHeader.Controls.Add(Me.lblKingaku4No)
        Me.pnlHeader.Controls.Add(Me.lblKingaku3No)
        Me.pnlHeader.Controls.Add(Me.lblKingaku2No)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine7)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine5)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine4)
        Me.pnlHeader.Controls.Add(Me.lblKingaku3)
        Me.pnlHeader.Controls.Add(Me.lblKingaku2)
        Me.pnlHeader.Controls.Add(Me.lblKingaku1No)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine1)
        Me.pnlHeader.Location = New System.Drawing.Point(16, 40)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(808, 258)
        Me.pnlHeader.TabIndex = 0
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine40.Location = New System.Drawing.Point(583, 138)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(21, 1)
        Me.JalnorexLine40.TabIndex = 1139
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine32.Location = New System.Drawing.Point(602, 1)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 255)
        Me.JalnorexLine32.TabIndex = 1138
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine31.Location = New System.Drawing.Point(582, 60)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 197)
        Me.JalnorexLine31.TabIndex = 1137
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine30.Location = New System.Drawing.Point(1, 138)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(21, 1)
        Me.JalnorexLine30.TabIndex = 609
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine29.Location = New System.Drawing.Point(175, 177)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(439, 1)
        Me.JalnorexLine29.TabIndex = 608
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine28.Location = New System.Drawing.Point(175, 216)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(439, 1)
        Me.JalnorexLine28.TabIndex = 607
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine27.Location = New System.Drawing.Point(175, 99)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(439, 1)
        Me.JalnorexLine27.TabIndex = 606
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine26.Location = New System.Drawing.Point(582, 60)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(21, 1)
        Me.JalnorexLine26.TabIndex = 605
        Me.JalnorexLine26.TabStop = False
        '
        'lblHenkantaikaUchi3
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Top"
        Me.lblHenkantaikaUchi3.Appearance = Appearance35
        Me.lblHenkantaikaUchi3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHenkantaikaUchi3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHenkantaikaUchi3.JustifyFull = True
        Me.lblHenkantaikaUchi3.JustifyPaddingLeft = 10
        Me.lblHenkantaikaUchi3.JustifyPaddingRight = 10
        Me.lblHenkantaikaUchi3.Location = New System.Drawing.Point(24, 227)
        Me.lblHenkantaikaUchi3.Name = "lblHenkantaikaUchi3"
        Me.lblHenkantaikaUchi3.Size = New System.Drawing.Size(148, 27)
        Me.lblHenkantaikaUchi3.TabIndex = 604
        Me.lblHenkantaikaUchi3.Text = "の内訳"
        '
        'txtKingaku6
        '
        Me.txtKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6.Location = New System.Drawing.Point(621, 223)
        Me.txtKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku6.Name = "txtKingaku6"
        Me.txtKingaku6.ReadOnly = True
        Me.txtKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku6.Size = New System.Drawing.Size(167, 25)
        Me.txtKingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6.TabIndex = 5
        Me.txtKingaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku6.Value = Nothing
        '
        'txtKingaku5
        '
        Me.txtKingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku5.Location = New System.Drawing.Point(621, 185)
        Me.txtKingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku5.Name = "txtKingaku5"
        Me.txtKingaku5.ReadOnly = True
        Me.txtKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku5.Size = New System.Drawing.Size(167, 25)
        Me.txtKingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku5.TabIndex = 4
        Me.txtKingaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku5.Value = Nothing
        '
        'lblHenkantaikaUchi2
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblHenkantaikaUchi2.Appearance = Appearance36
        Me.lblHenkantaikaUchi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHenkantaikaUchi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHenkantaikaUchi2.JustifyFull = True
        Me.lblHenkantaikaUchi2.JustifyPaddingLeft = 10
        Me.lblHenkantaikaUchi2.JustifyPaddingRight = 10
        Me.lblHenkantaikaUchi2.Location = New System.Drawing.Point(24, 203)
        Me.lblHenkantaikaUchi2.Name = "lblHenkantaikaUchi2"
        Me.lblHenkantaikaUchi2.Size = New System.Drawing.Size(148, 27)
        Me.lblHenkantaikaUchi2.TabIndex = 601
        Me.lblHenkantaikaUchi2.Text = "に係る税額"
        '
        'lblHenkantaikaUchi1
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Bottom"
        Me.lblHenkantaikaUchi1.Appearance = Appearance37
        Me.lblHenkantaikaUchi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHenkantaikaUchi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHenkantaikaUchi1.JustifyFull = True
        Me.lblHenkantaikaUchi1.JustifyPaddingLeft = 10
        Me.lblHenkantaikaUchi1.JustifyPaddingRight = 10
        Me.lblHenkantaikaUchi1.Location = New System.Drawing.Point(24, 178)
        Me.lblHenkantaikaUchi1.Name = "lblHenkantaikaUchi1"
        Me.lblHenkantaikaUchi1.Size = New System.Drawing.Size(148, 27)
        Me.lblHenkantaikaUchi1.TabIndex = 600
        Me.lblHenkantaikaUchi1.Text = "返還等対価"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine2.Location = New System.Drawing.Point(21, 177)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(154, 79)
        Me.JalnorexLine2.TabIndex = 599
        Me.JalnorexLine2.TabStop = False
        '
        'lblKingaku6
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKingaku6.Appearance = Appearance8
        Me.lblKingaku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku6.JustifyFull = True
        Me.lblKingaku6.JustifyPaddingLeft = 10
        Me.lblKingaku6.JustifyPaddingRight = 10
        Me.lblKingaku6.Location = New System.Drawing.Point(173, 216)
        Me.lblKingaku6.Name = "lblKingaku6"
        Me.lblKingaku6.Size = New System.Drawing.Size(410, 40)
        Me.lblKingaku6.TabIndex = 598
        Me.lblKingaku6.Text = "特定課税仕入れの返還等対価に係る税額"
        '
        'lblKingaku5
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKingaku5.Appearance = Appearance9
        Me.lblKingaku5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku5.JustifyFull = True
        Me.lblKingaku5.JustifyPaddingLeft = 10
        Me.lblKingaku5.JustifyPaddingRight = 10
        Me.lblKingaku5.Location = New System.Drawing.Point(173, 177)
        Me.lblKingaku5.Name = "lblKingaku5"
        Me.lblKingaku5.Size = New System.Drawing.Size(410, 40)
        Me.lblKingaku5.TabIndex = 597
        Me.lblKingaku5.Text = "売上げの返還等対価に係る税額"
        '
        'lblKingaku4_2
        '
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblKingaku4_2.Appearance = Appearance10
        Me.lblKingaku4_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku4_2.Location = New System.Drawing.Point(24, 157)
        Me.lblKingaku4_2.Name = "lblKingaku4_2"
        Me.lblKingaku4_2.Size = New System.Drawing.Size(556, 20)
        Me.lblKingaku4_2.TabIndex = 595
        Me.lblKingaku4_2.Text = "（申告書⑤欄へ）"
        '
        'lblKingaku4_1
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Bottom"
        Me.lblKingaku4_1.Appearance = Appearance11
        Me.lblKingaku4_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku4_1.JustifyFull = True
        Me.lblKingaku4_1.JustifyPaddingLeft = 10
        Me.lblKingaku4_1.JustifyPaddingRight = 10
        Me.lblKingaku4_1.Location = New System.Drawing.Point(24, 139)
        Me.lblKingaku4_1.Name = "lblKingaku4_1"
        Me.lblKingaku4_1.Size = New System.Drawing.Size(556, 21)
        Me.lblKingaku4_1.TabIndex = 594
        Me.lblKingaku4_1.Text = "返還等対価に係る税額"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine11.Location = New System.Drawing.Point(21, 138)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(562, 40)
        Me.JalnorexLine11.TabIndex = 593
        Me.JalnorexLine11.TabStop = False
        '
        'lblKojozeigaku
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKojozeigaku.Appearance = Appearance25
        Me.lblKojozeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojozeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojozeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojozeigaku.Location = New System.Drawing.Point(1, 138)
        Me.lblKojozeigaku.Name = "lblKojozeigaku"
        Me.lblKojozeigaku.Size = New System.Drawing.Size(21, 118)
        Me.lblKojozeigaku.TabIndex = 596
        Me.lblKojozeigaku.Text = "控除税額"
        '
        'lblKazeihyojungakuUchi2
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Top"
        Me.lblKazeihyojungakuUchi2.Appearance = Appearance26
        Me.lblKazeihyojungakuUchi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeihyojungakuUchi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeihyojungakuUchi2.JustifyFull = True
        Me.lblKazeihyojungakuUchi2.JustifyPaddingLeft = 10
        Me.lblKazeihyojungakuUchi2.JustifyPaddingRight = 10
        Me.lblKazeihyojungakuUchi2.Location = New System.Drawing.Point(24, 105)
        Me.lblKazeihyojungakuUchi2.Name = "lblKazeihyojungakuUchi2"
        Me.lblKazeihyojungakuUchi2.Size = New System.Drawing.Size(148, 33)
        Me.lblKazeihyojungakuUchi2.TabIndex = 592
        Me.lblKazeihyojungakuUchi2.Text = "内訳"
        '
        'lblKazeihyojungakuUchi1
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Bottom"
        Me.lblKazeihyojungakuUchi1.Appearance = Appearance27
        Me.lblKazeihyojungakuUchi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeihyojungakuUchi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeihyojungakuUchi1.JustifyFull = True
        Me.lblKazeihyojungakuUchi1.JustifyPaddingLeft = 10
        Me.lblKazeihyojungakuUchi1.JustifyPaddingRight = 10
        Me.lblKazeihyojungakuUchi1.Location = New System.Drawing.Point(24, 62)
        Me.lblKazeihyojungakuUchi1.Name = "lblKazeihyojungakuUchi1"
        Me.lblKazeihyojungakuUchi1.Size = New System.Drawing.Size(148, 36)
        Me.lblKazeihyojungakuUchi1.TabIndex = 591
        Me.lblKazeihyojungakuUchi1.Text = "課税標準額の"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine9.Location = New System.Drawing.Point(21, 60)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(154, 79)
        Me.JalnorexLine9.TabIndex = 590
        Me.JalnorexLine9.TabStop = False
        '
        'lblKingaku1_2
        '
        Appearance30.TextHAlignAsString = "Right"
        Appearance30.TextVAlignAsString = "Top"
        Me.lblKingaku1_2.Appearance = Appearance30
        Me.lblKingaku1_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku1_2.Location = New System.Drawing.Point(24, 32)
        Me.lblKingaku1_2.Name = "lblKingaku1_2"
        Me.lblKingaku1_2.Size = New System.Drawing.Size(556, 27)
        Me.lblKingaku1_2.TabIndex = 588
        Me.lblKingaku1_2.Text = "（申告書①欄へ）"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderDoubleDot
        Me.JalnorexLine3.Location = New System.Drawing.Point(21, 1)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(562, 60)
        Me.JalnorexLine3.TabIndex = 587
        Me.JalnorexLine3.TabStop = False
        '
        'lblKazeihyojungaku1
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKazeihyojungaku1.Appearance = Appearance29
        Me.lblKazeihyojungaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeihyojungaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeihyojungaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeihyojungaku1.Location = New System.Drawing.Point(1, 1)
        Me.lblKazeihyojungaku1.Name = "lblKazeihyojungaku1"
        Me.lblKazeihyojungaku1.Size = New System.Drawing.Size(21, 138)
        Me.lblKazeihyojungaku1.TabIndex = 586
        Me.lblKazeihyojungaku1.Text = "課税標準額"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 118
        Me.uclFixGuide.TabStop = False
        '
        'frmShzV272TokuKazeiShiire
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlFooter)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzV272TokuKazeiShiire"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.pnlFooter, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlFooter.ResumeLayout(False)
        CType(Me.txtShiharaiTaika63Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiTaika10Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei10Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei63Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei4Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei3Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShisanjotoTaika10Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShisanjotoTaika63Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShisanjotoTaika4Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShisanjotoTaika3Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.txtKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
