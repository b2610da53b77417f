Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz8PerFuhyo5
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Framework.UI.JalnorexLabel
        Me.pnlTableHeader = New Framework.UI.JalnorexPanel
        Me.JalnorexLine1 = New Framework.UI.JalnorexLine
        Me.lblKomoku = New Framework.UI.JalnorexLabel
        Me.lblKingaku = New Framework.UI.JalnorexLabel
        Me.JalnorexLine35 = New Framework.UI.JalnorexLine
        Me.pnlTableBody = New Framework.UI.JalnorexPanel
        Me.JalnorexLine21 = New Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Framework.UI.JalnorexLine
        Me.lblKeisanshiki9 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine37 = New Framework.UI.JalnorexLine
        Me.lblKeisanshiki8 = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango14 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Kingaku3 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Kingaku1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu18Unit = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage6Unit = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Shouhizei12Unit = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Kingaku1Unit = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage11x2 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage10x2 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage9x2 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage8x2 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage7x2 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Shouhizei16x3 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage10x3 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage9x3 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage8x3 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage7x3 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage10x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage9x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage8x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5KazeiUriage7x1 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine54 = New Framework.UI.JalnorexLine
        Me.JalnorexLine53 = New Framework.UI.JalnorexLine
        Me.JalnorexLine52 = New Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Framework.UI.JalnorexLine
        Me.lblFhyo5KazeiUriage11x1 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine50 = New Framework.UI.JalnorexLine
        Me.txtFhyo5Shouhizei17 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Shouhizei14 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Shouhizei13 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Shouhizei15 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu30Select = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Kingaku3 = New Framework.UI.JalnorexNumericEditor
        Me.lblKomokuBango18 = New Framework.UI.JalnorexLabel
        Me.txtFhyo5Sanshutsu30 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu19MinashiKbn = New Framework.UI.JalnorexTextEditor
        Me.txtShiireritsu1 = New Framework.UI.JalnorexTextEditor
        Me.lblKomokuBango26MaruKigo = New Framework.UI.JalnorexTransparentLabel
        Me.lblKomokuBango25MaruKigo = New Framework.UI.JalnorexTransparentLabel
        Me.lblKomokuBango22MaruKigo = New Framework.UI.JalnorexTransparentLabel
        Me.lblJigyoshaCase17 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase16 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase15 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase14 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase13 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase12 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase11 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase10 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase9 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase8 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase7 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase6 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase5 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase4 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase3 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase2 = New Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase1 = New Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo11 = New Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo10 = New Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo9 = New Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo8 = New Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo7 = New Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo6 = New Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo5 = New Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo4 = New Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo3 = New Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo2 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Framework.UI.JalnorexLine
        Me.lblTokureiKeisanTekiyo1 = New Framework.UI.JalnorexLabel
        Me.lbl2Shurui75Over1 = New Framework.UI.JalnorexLabel
        Me.lblKazeiUriagedakaShohizeiKeisan = New Framework.UI.JalnorexLabel
        Me.txtFhyo5UriageRate11 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5UriageRate10 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5UriageRate9 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5UriageRate8 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5UriageRate7 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5KazeiUriage7 = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo5KazeiUriage8 = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo5KazeiUriage9 = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo5KazeiUriage10 = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo5KazeiUriage11 = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo5Shouhizei16 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu29 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu28 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu27 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu26 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu25 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu24 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu23 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu22 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu21 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu20 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu19 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Sanshutsu18 = New Framework.UI.JalnorexResultNumericEditor
        Me.lblKomokuBango29MaruKigo2 = New Framework.UI.JalnorexTransparentLabel
        Me.lblKomokuBango30MaruKigo = New Framework.UI.JalnorexTransparentLabel
        Me.lblKomokuBango29MaruKigo1 = New Framework.UI.JalnorexTransparentLabel
        Me.lblKomokuBango28MaruKigo = New Framework.UI.JalnorexTransparentLabel
        Me.lblKomokuBango27MaruKigo = New Framework.UI.JalnorexTransparentLabel
        Me.lblKomokuBango24MaruKigo = New Framework.UI.JalnorexTransparentLabel
        Me.lblKomokuBango23MaruKigo = New Framework.UI.JalnorexTransparentLabel
        Me.lblKomokuBango21MaruKigo = New Framework.UI.JalnorexTransparentLabel
        Me.lblKomokuBango29x2 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu30Select2 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu30Select1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu19x3 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu19x2 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu19x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu18x2 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu18x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Kingaku5x2 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Kingaku5x1 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine34 = New Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Framework.UI.JalnorexLine
        Me.lblJigyoKubunbetsuUriagedaka = New Framework.UI.JalnorexLabel
        Me.lblUriageWariai = New Framework.UI.JalnorexLabel
        Me.lblUriagedakaShohizeigaku = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango30 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine33 = New Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango28 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine26 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango27 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine25 = New Framework.UI.JalnorexLine
        Me.lblKeisanshiki10 = New Framework.UI.JalnorexLabel
        Me.lblKeisanshiki7 = New Framework.UI.JalnorexLabel
        Me.lblKeisanshiki6 = New Framework.UI.JalnorexLabel
        Me.lblKeisanshiki5 = New Framework.UI.JalnorexLabel
        Me.lblKeisanshiki4 = New Framework.UI.JalnorexLabel
        Me.lblKeisanshiki3 = New Framework.UI.JalnorexLabel
        Me.lblKeisanshiki2 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu29x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu28x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu27x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu26x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu25x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu24x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu23x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu22x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu21x1 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu20x2 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5Sanshutsu20x1 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine24 = New Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Framework.UI.JalnorexLine
        Me.lblSanshutsugaku = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango17 = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango16 = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango15 = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango13 = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango12 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine49 = New Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango22 = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango23 = New Framework.UI.JalnorexLabel
        Me.lblFhyo5UriageRate7Unit = New Framework.UI.JalnorexLabel
        Me.txtFhyo5Kingaku2 = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo5KazeiUriage6 = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo5Shouhizei12 = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo5Kingaku5 = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo5Kingaku4 = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo5Kingaku1 = New Framework.UI.JalnorexResultNumericEditor
        Me.lblKomokuBango26 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine31 = New Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango24 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine29 = New Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango21 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine23 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango20 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine22 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango19 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine20 = New Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Framework.UI.JalnorexLine
        Me.lblKojoTaishoShiireKeisanshikiKubun = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango11 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine16 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango10 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango9 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine14 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango8 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Framework.UI.JalnorexLine
        Me.lblFhyo5KazeiUriage6 = New Framework.UI.JalnorexLabel
        Me.lblKbn = New Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango7 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine10 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango6 = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango5 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine8 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango4 = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango3 = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango2 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine7 = New Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Framework.UI.JalnorexLine
        Me.lblFhyo5Kingaku2 = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango1 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine6 = New Framework.UI.JalnorexLine
        Me.lblKomokuBango25 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine12 = New Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Framework.UI.JalnorexLine
        Me.lblFhyo5Kingaku4 = New Framework.UI.JalnorexLabel
        Me.lblKomokuBango29x1 = New Framework.UI.JalnorexLabel
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide
        Me.pnlTableHeader.SuspendLayout()
        Me.pnlTableBody.SuspendLayout()
        CType(Me.txtFhyo5Shouhizei17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Shouhizei14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Shouhizei13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Shouhizei15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu30Select, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Kingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu19MinashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireritsu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5UriageRate11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5UriageRate10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5UriageRate9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5UriageRate8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5UriageRate7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5KazeiUriage7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5KazeiUriage8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5KazeiUriage9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5KazeiUriage10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5KazeiUriage11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Shouhizei16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Sanshutsu18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Kingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5KazeiUriage6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Shouhizei12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Kingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Kingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5Kingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 38
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(336, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "付表５　控除対象仕入税額の計算表"
        '
        'pnlTableHeader
        '
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine1)
        Me.pnlTableHeader.Controls.Add(Me.lblKomoku)
        Me.pnlTableHeader.Controls.Add(Me.lblKingaku)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine35)
        Me.pnlTableHeader.Location = New System.Drawing.Point(16, 34)
        Me.pnlTableHeader.Name = "pnlTableHeader"
        Me.pnlTableHeader.Size = New System.Drawing.Size(758, 42)
        Me.pnlTableHeader.TabIndex = 1
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = JalnorexLine.LineTypes.Frame
        Me.JalnorexLine1.Location = New System.Drawing.Point(40, -150)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(41, 118)
        Me.JalnorexLine1.TabIndex = 594
        Me.JalnorexLine1.TabStop = False
        '
        'lblKomoku
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKomoku.Appearance = Appearance1
        Me.lblKomoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku.JustifyFull = True
        Me.lblKomoku.JustifyPaddingLeft = 100
        Me.lblKomoku.JustifyPaddingRight = 100
        Me.lblKomoku.Location = New System.Drawing.Point(1, 1)
        Me.lblKomoku.Name = "lblKomoku"
        Me.lblKomoku.Size = New System.Drawing.Size(535, 40)
        Me.lblKomoku.TabIndex = 0
        Me.lblKomoku.Text = "項目"
        '
        'lblKingaku
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance2
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.JustifyPaddingLeft = 30
        Me.lblKingaku.JustifyPaddingRight = 30
        Me.lblKingaku.Location = New System.Drawing.Point(535, 1)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(202, 40)
        Me.lblKingaku.TabIndex = 1
        Me.lblKingaku.Text = "金額"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = JalnorexLine.LineTypes.Frame
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(738, 42)
        Me.JalnorexLine35.TabIndex = 534
        Me.JalnorexLine35.TabStop = False
        '
        'pnlTableBody
        '
        Me.pnlTableBody.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlTableBody.AutoScroll = True
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine21)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine36)
        Me.pnlTableBody.Controls.Add(Me.lblKeisanshiki9)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine37)
        Me.pnlTableBody.Controls.Add(Me.lblKeisanshiki8)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango14)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Kingaku3)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Kingaku1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu18Unit)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage6Unit)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Shouhizei12Unit)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Kingaku1Unit)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage11x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage10x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage9x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage8x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage7x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Shouhizei16x3)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage10x3)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage9x3)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage8x3)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage7x3)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage10x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage9x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage8x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage7x1)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine54)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine53)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine52)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine51)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage11x1)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine50)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Shouhizei17)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Shouhizei14)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Shouhizei13)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Shouhizei15)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu30Select)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Kingaku3)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango18)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu30)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu19MinashiKbn)
        Me.pnlTableBody.Controls.Add(Me.txtShiireritsu1)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango26MaruKigo)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango25MaruKigo)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango22MaruKigo)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase17)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase16)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase15)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase14)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase13)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase12)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase11)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase10)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase9)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase8)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase7)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase6)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase5)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase4)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase3)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase2)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoshaCase1)
        Me.pnlTableBody.Controls.Add(Me.lblTokureiKeisanTekiyo11)
        Me.pnlTableBody.Controls.Add(Me.lblTokureiKeisanTekiyo10)
        Me.pnlTableBody.Controls.Add(Me.lblTokureiKeisanTekiyo9)
        Me.pnlTableBody.Controls.Add(Me.lblTokureiKeisanTekiyo8)
        Me.pnlTableBody.Controls.Add(Me.lblTokureiKeisanTekiyo7)
        Me.pnlTableBody.Controls.Add(Me.lblTokureiKeisanTekiyo6)
        Me.pnlTableBody.Controls.Add(Me.lblTokureiKeisanTekiyo5)
        Me.pnlTableBody.Controls.Add(Me.lblTokureiKeisanTekiyo4)
        Me.pnlTableBody.Controls.Add(Me.lblTokureiKeisanTekiyo3)
        Me.pnlTableBody.Controls.Add(Me.lblTokureiKeisanTekiyo2)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine3)
        Me.pnlTableBody.Controls.Add(Me.lblTokureiKeisanTekiyo1)
        Me.pnlTableBody.Controls.Add(Me.lbl2Shurui75Over1)
        Me.pnlTableBody.Controls.Add(Me.lblKazeiUriagedakaShohizeiKeisan)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5UriageRate11)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5UriageRate10)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5UriageRate9)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5UriageRate8)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5UriageRate7)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5KazeiUriage7)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5KazeiUriage8)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5KazeiUriage9)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5KazeiUriage10)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5KazeiUriage11)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Shouhizei16)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu29)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu28)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu27)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu26)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu25)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu24)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu23)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu22)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu21)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu20)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu19)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Sanshutsu18)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango29MaruKigo2)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango30MaruKigo)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango29MaruKigo1)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango28MaruKigo)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango27MaruKigo)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango24MaruKigo)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango23MaruKigo)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango21MaruKigo)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango29x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu30Select2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu30Select1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu19x3)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu19x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu19x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu18x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu18x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Kingaku5x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Kingaku5x1)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine34)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine9)
        Me.pnlTableBody.Controls.Add(Me.lblJigyoKubunbetsuUriagedaka)
        Me.pnlTableBody.Controls.Add(Me.lblUriageWariai)
        Me.pnlTableBody.Controls.Add(Me.lblUriagedakaShohizeigaku)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango30)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine33)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine32)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango28)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine26)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango27)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine25)
        Me.pnlTableBody.Controls.Add(Me.lblKeisanshiki10)
        Me.pnlTableBody.Controls.Add(Me.lblKeisanshiki7)
        Me.pnlTableBody.Controls.Add(Me.lblKeisanshiki6)
        Me.pnlTableBody.Controls.Add(Me.lblKeisanshiki5)
        Me.pnlTableBody.Controls.Add(Me.lblKeisanshiki4)
        Me.pnlTableBody.Controls.Add(Me.lblKeisanshiki3)
        Me.pnlTableBody.Controls.Add(Me.lblKeisanshiki2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu29x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu28x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu27x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu26x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu25x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu24x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu23x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu22x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu21x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu20x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Sanshutsu20x1)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine24)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine19)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine17)
        Me.pnlTableBody.Controls.Add(Me.lblSanshutsugaku)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango17)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango16)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango15)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango13)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango12)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine49)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine48)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine47)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine46)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine43)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine42)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine41)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine40)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine39)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango22)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango23)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5UriageRate7Unit)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Kingaku2)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5KazeiUriage6)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Shouhizei12)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Kingaku5)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Kingaku4)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo5Kingaku1)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango26)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine31)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine30)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango24)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine29)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine28)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine27)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango21)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine23)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango20)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine22)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango19)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine20)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine18)
        Me.pnlTableBody.Controls.Add(Me.lblKojoTaishoShiireKeisanshikiKubun)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango11)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine16)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango10)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine15)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango9)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine14)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango8)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine13)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5KazeiUriage6)
        Me.pnlTableBody.Controls.Add(Me.lblKbn)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine11)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango7)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine10)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango6)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango5)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine8)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango4)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango3)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango2)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine7)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine5)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine4)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Kingaku2)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango1)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine6)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango25)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine12)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine45)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine38)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Kingaku4)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango29x1)
        Me.pnlTableBody.Location = New System.Drawing.Point(16, 76)
        Me.pnlTableBody.Name = "pnlTableBody"
        Me.pnlTableBody.Size = New System.Drawing.Size(757, 432)
        Me.pnlTableBody.TabIndex = 2
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = JalnorexLine.LineTypes.VLine
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, -2)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(2, 918)
        Me.JalnorexLine21.TabIndex = 859
        Me.JalnorexLine21.TabStop = False

        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
        Call InitializeComponentPart8()
    End Sub

End Class
