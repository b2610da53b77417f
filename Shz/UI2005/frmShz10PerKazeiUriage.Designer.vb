Partial Class frmShz10PerKazeiUriage
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlInput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.YenUnitLabel4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.Row1001Label1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.Row0930Label1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.FxLabel11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.FxLabel12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.ExLabel12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.ExLabel11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine89 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine98 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.DxLabel11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.YenUnitLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.YenUnitLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.YenUnitLabel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageKingaku1D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiUriageKingaku2D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiUriageKingaku1E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiUriageKingaku2E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblHeaderJigyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblHeaderKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.DxLabel12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageKingaku2F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiUriageKingaku1F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKazeiUriageKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlInput4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtKazeiUriageKingaku9E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku9D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku7E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku7D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.Row1001Label4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.Row0930Label4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.FxLabel41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.FxLabel42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.ExLabel42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.ExLabel41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.DxLabel41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.DxLabel42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine268 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine320 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiUriageKingaku9F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageKingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHeaderGyomu4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiUriageKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblHeaderKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlInput6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine160 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageKingaku13x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku13x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku13x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageKingaku12x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku12x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku12x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.YenUnitLabel5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageZeikomi13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageZeikomi12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageKingaku11x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblHeaderJoto6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine212 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlKazeiUriageKariuke11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtKazeiUriageKariuke11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageKariuke11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageZeikomi13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.pnlKazeiUriageKariuke12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtKazeiUriageKariuke12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageKariuke12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageZeikomi11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlKazeiUriageKariuke13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblKazeiUriageKariuke13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageKariuke13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku11x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageZeikomi11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageKingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageZeikomi12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.pnlInput5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageKingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiUriageKingaku10F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine374 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine375 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiUriageKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku10D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku10E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlInput2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lbl1001x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl0930x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFx2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFx2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblEx2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblEx2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDx2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine104 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDx2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiUriageKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku3D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiUriageKingaku3E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblHeaderFudosan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageKingaku3F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblHeaderKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlInput3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtKazeiUriageKingaku6E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku6D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku4E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku4D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiUriageShotokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lbl1001x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl0930x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFx3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFx3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblEx3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblEx3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDx3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDx3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine106 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine158 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageKingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHeaderShotokuName3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku6F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHeaderShotokuName3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHeaderKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlBase = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtKazeiUriageKingaku5E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku5D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku4F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiUriageKingaku5F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiUriageKingaku8E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku8D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku7F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiUriageKingaku8F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.pnlInput1.SuspendLayout()
        CType(Me.txtKazeiUriageKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku2D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku2F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku1F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput4.SuspendLayout()
        CType(Me.txtKazeiUriageKingaku9E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku9D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku7E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku7D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku9F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput6.SuspendLayout()
        Me.pnlKazeiUriageKariuke11.SuspendLayout()
        CType(Me.txtKazeiUriageKariuke11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageZeikomi13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKazeiUriageKariuke12.SuspendLayout()
        CType(Me.txtKazeiUriageKariuke12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKazeiUriageKariuke13.SuspendLayout()
        CType(Me.txtKazeiUriageKariuke13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageZeikomi11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageZeikomi12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput5.SuspendLayout()
        CType(Me.txtKazeiUriageKingaku10F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku10D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku10E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput2.SuspendLayout()
        CType(Me.txtKazeiUriageKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku3D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku3F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput3.SuspendLayout()
        CType(Me.txtKazeiUriageKingaku6E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku6D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku4E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageShotokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku6F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBase.SuspendLayout()
        CType(Me.txtKazeiUriageKingaku5E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku5D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku4F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku5F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku8E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku8D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku7F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku8F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(732, 552)
        Me.btnAffirmation.TabIndex = 2000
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
        Me.uclFixGuide.TabIndex = 2000
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle1
        '
        appearance1.TextHAlignAsString = "Center"
        Me.lblTitle1.Appearance = appearance1
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(352, 28)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(141, 18)
        Me.lblTitle1.TabIndex = 60
        Me.lblTitle1.Text = "課税売上高計算表"
        '
        'lblTitle2
        '
        appearance62.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = appearance62
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(22, 27)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(74, 21)
        Me.lblTitle2.TabIndex = 72
        Me.lblTitle2.Text = "表 ロ"
        '
        'pnlInput1
        '
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.JalnorexLine14)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine6)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine32)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine28)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine39)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine29)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine56)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine19)
        Me.pnlInput1.Controls.Add(Me.YenUnitLabel4)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine62)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine37)
        Me.pnlInput1.Controls.Add(Me.Row1001Label1)
        Me.pnlInput1.Controls.Add(Me.Row0930Label1)
        Me.pnlInput1.Controls.Add(Me.FxLabel11)
        Me.pnlInput1.Controls.Add(Me.FxLabel12)
        Me.pnlInput1.Controls.Add(Me.ExLabel12)
        Me.pnlInput1.Controls.Add(Me.ExLabel11)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine21)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine89)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine98)
        Me.pnlInput1.Controls.Add(Me.DxLabel11)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku1No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku2No)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku1)
        Me.pnlInput1.Controls.Add(Me.YenUnitLabel1)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku2)
        Me.pnlInput1.Controls.Add(Me.YenUnitLabel2)
        Me.pnlInput1.Controls.Add(Me.YenUnitLabel3)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku1D)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku2D)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku1E)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku2E)
        Me.pnlInput1.Controls.Add(Me.lblHeaderJigyo1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine33)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingaku1)
        Me.pnlInput1.Controls.Add(Me.DxLabel12)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku2F)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku1F)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku2)
        Me.pnlInput1.Location = New System.Drawing.Point(0, 0)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(989, 157)
        Me.pnlInput1.TabIndex = 64
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine14.Location = New System.Drawing.Point(559, 32)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine14.TabIndex = 1784
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 114)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(989, 1)
        Me.JalnorexLine6.TabIndex = 1875
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 73)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine32.TabIndex = 1786
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(845, 32)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine28.TabIndex = 1954
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.Location = New System.Drawing.Point(702, 10)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine39.TabIndex = 1922
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(558, 9)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine29.TabIndex = 1955
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(987, 1)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(2, 164)
        Me.JalnorexLine56.TabIndex = 1990
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.LineWidth = 2
        Me.JalnorexLine19.Location = New System.Drawing.Point(1039, 0)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(2, 170)
        Me.JalnorexLine19.TabIndex = 1989
        Me.JalnorexLine19.TabStop = False
        '
        'YenUnitLabel4
        '
        Me.YenUnitLabel4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenUnitLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel4.Location = New System.Drawing.Point(972, 76)
        Me.YenUnitLabel4.Name = "YenUnitLabel4"
        Me.YenUnitLabel4.Size = New System.Drawing.Size(13, 11)
        Me.YenUnitLabel4.TabIndex = 1988
        Me.YenUnitLabel4.Text = "円"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.Location = New System.Drawing.Point(415, 73)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine62.TabIndex = 1987
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(2, 155)
        Me.JalnorexLine37.TabIndex = 63
        Me.JalnorexLine37.TabStop = False
        '
        'Row1001Label1
        '
        appearance63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance63.TextHAlignAsString = "Center"
        appearance63.TextVAlignAsString = "Bottom"
        Me.Row1001Label1.Appearance = appearance63
        Me.Row1001Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Row1001Label1.JustifyFull = True
        Me.Row1001Label1.JustifyPaddingLeft = 100
        Me.Row1001Label1.JustifyPaddingRight = 100
        Me.Row1001Label1.Location = New System.Drawing.Point(703, 10)
        Me.Row1001Label1.Name = "Row1001Label1"
        Me.Row1001Label1.Size = New System.Drawing.Size(285, 18)
        Me.Row1001Label1.TabIndex = 1985
        Me.Row1001Label1.Text = "R1.10.1以後"
        '
        'Row0930Label1
        '
        appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance64.TextHAlignAsString = "Center"
        appearance64.TextVAlignAsString = "Bottom"
        Me.Row0930Label1.Appearance = appearance64
        Me.Row0930Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Row0930Label1.JustifyFull = True
        Me.Row0930Label1.JustifyPaddingLeft = 30
        Me.Row0930Label1.JustifyPaddingRight = 30
        Me.Row0930Label1.Location = New System.Drawing.Point(562, 10)
        Me.Row0930Label1.Name = "Row0930Label1"
        Me.Row0930Label1.Size = New System.Drawing.Size(141, 18)
        Me.Row0930Label1.TabIndex = 1984
        Me.Row0930Label1.Text = "R1.9.30以前"
        '
        'FxLabel11
        '
        appearance65.TextHAlignAsString = "Center"
        appearance65.TextVAlignAsString = "Bottom"
        Me.FxLabel11.Appearance = appearance65
        Me.FxLabel11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.FxLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel11.JustifyFull = True
        Me.FxLabel11.Location = New System.Drawing.Point(854, 32)
        Me.FxLabel11.Name = "FxLabel11"
        Me.FxLabel11.Size = New System.Drawing.Size(129, 20)
        Me.FxLabel11.TabIndex = 1983
        Me.FxLabel11.Text = "うち標準税率"
        '
        'FxLabel12
        '
        appearance66.TextHAlignAsString = "Right"
        appearance66.TextVAlignAsString = "Middle"
        Me.FxLabel12.Appearance = appearance66
        Me.FxLabel12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.FxLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel12.Location = New System.Drawing.Point(883, 52)
        Me.FxLabel12.Name = "FxLabel12"
        Me.FxLabel12.Size = New System.Drawing.Size(100, 20)
        Me.FxLabel12.TabIndex = 1982
        Me.FxLabel12.Text = "7.8％適用分"
        '
        'ExLabel12
        '
        appearance67.TextHAlignAsString = "Right"
        appearance67.TextVAlignAsString = "Middle"
        Me.ExLabel12.Appearance = appearance67
        Me.ExLabel12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ExLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ExLabel12.Location = New System.Drawing.Point(740, 52)
        Me.ExLabel12.Name = "ExLabel12"
        Me.ExLabel12.Size = New System.Drawing.Size(100, 20)
        Me.ExLabel12.TabIndex = 1981
        Me.ExLabel12.Text = "6.24％適用分"
        '
        'ExLabel11
        '
        appearance68.TextHAlignAsString = "Center"
        appearance68.TextVAlignAsString = "Bottom"
        Me.ExLabel11.Appearance = appearance68
        Me.ExLabel11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ExLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ExLabel11.JustifyFull = True
        Me.ExLabel11.Location = New System.Drawing.Point(711, 32)
        Me.ExLabel11.Name = "ExLabel11"
        Me.ExLabel11.Size = New System.Drawing.Size(129, 20)
        Me.ExLabel11.TabIndex = 1980
        Me.ExLabel11.Text = "うち軽減税率"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(394, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 155)
        Me.JalnorexLine21.TabIndex = 1979
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine89.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine89.LineWidth = 2
        Me.JalnorexLine89.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine89.TabIndex = 1878
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine98.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine98.LineWidth = 2
        Me.JalnorexLine98.Location = New System.Drawing.Point(0, 155)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine98.TabIndex = 38
        Me.JalnorexLine98.TabStop = False
        '
        'DxLabel11
        '
        appearance69.TextHAlignAsString = "Center"
        appearance69.TextVAlignAsString = "Bottom"
        Me.DxLabel11.Appearance = appearance69
        Me.DxLabel11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.DxLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DxLabel11.JustifyFull = True
        Me.DxLabel11.Location = New System.Drawing.Point(567, 32)
        Me.DxLabel11.Name = "DxLabel11"
        Me.DxLabel11.Size = New System.Drawing.Size(130, 20)
        Me.DxLabel11.TabIndex = 3
        Me.DxLabel11.Text = "うち旧税率"
        '
        'lblKazeiUriageKingaku1No
        '
        appearance70.TextHAlignAsString = "Center"
        appearance70.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku1No.Appearance = appearance70
        Me.lblKazeiUriageKingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku1No.Location = New System.Drawing.Point(397, 76)
        Me.lblKazeiUriageKingaku1No.Name = "lblKazeiUriageKingaku1No"
        Me.lblKazeiUriageKingaku1No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku1No.TabIndex = 11
        Me.lblKazeiUriageKingaku1No.Text = "①"
        '
        'lblKazeiUriageKingaku2No
        '
        appearance71.TextHAlignAsString = "Center"
        appearance71.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku2No.Appearance = appearance71
        Me.lblKazeiUriageKingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku2No.Location = New System.Drawing.Point(397, 117)
        Me.lblKazeiUriageKingaku2No.Name = "lblKazeiUriageKingaku2No"
        Me.lblKazeiUriageKingaku2No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku2No.TabIndex = 18
        Me.lblKazeiUriageKingaku2No.Text = "②"
        '
        'txtKazeiUriageKingaku1
        '
        Me.txtKazeiUriageKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1.Location = New System.Drawing.Point(418, 88)
        Me.txtKazeiUriageKingaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku1.Name = "txtKazeiUriageKingaku1"
        Me.txtKazeiUriageKingaku1.ReadOnly = True
        Me.txtKazeiUriageKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku1.Size = New System.Drawing.Size(138, 25)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
    End Sub

End Class
