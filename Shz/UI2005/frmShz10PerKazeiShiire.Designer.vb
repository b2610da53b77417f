Partial Class frmShz10PerKazeiShiire
    Inherits frmShz8PerTreePageBase

    ' メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    ' Windows フォーム デザイナーを使用して変更できます。  
    ' コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlBase = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlInput3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKazeiShiireKingaku6E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku6D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku4E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku4D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiShiireShotokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lbl1001x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lbl0930x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFx3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFx3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblDx3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine106 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine158 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderShotokuName3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku6F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderShotokuName3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lbl1001x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lbl0930x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFx2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFx2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblEx2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblDx2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine104 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblDx2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiShiireKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku3D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku3E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHeaderFudosan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku3F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblHeaderKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiShiireKingaku10F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine374 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine375 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiShiireKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku10D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku10E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine160 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku13x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku13x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku13x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku12x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku12x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku12x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYen5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireZeikomi13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireZeikomi12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku11x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHeaderShohizei6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine212 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlKazeiShiireKaribarai11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKazeiShiireKaribarai11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKaribarai11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireZeikomi13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.pnlKazeiShiireKaribarai12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKazeiShiireKaribarai12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKaribarai12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireZeikomi11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlKazeiShiireKaribarai13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKazeiShiireKaribarai13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKaribarai13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku11x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireZeikomi11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireZeikomi12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.pnlInput4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKazeiShiireKingaku9E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku9D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku7E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku7D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lbl1001x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lbl0930x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFx4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFx4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine268 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine320 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiShiireKingaku9F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderGyomu4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiShiireKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHeaderKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblYen4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lbl1001x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lbl0930x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFx1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFx1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine89 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine98 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblDx1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku1D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku2D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku1E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku2E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblHeaderJigyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHeaderKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku2F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku1F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKazeiShiireKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku5D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku5E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku5F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku4F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku8E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku8D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku7F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku8F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.pnlBase.SuspendLayout()
        Me.pnlInput3.SuspendLayout()
        CType(Me.txtKazeiShiireKingaku6E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku6D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku4E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireShotokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku6F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput2.SuspendLayout()
        CType(Me.txtKazeiShiireKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku3D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku3F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput5.SuspendLayout()
        CType(Me.txtKazeiShiireKingaku10F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku10D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku10E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput6.SuspendLayout()
        Me.pnlKazeiShiireKaribarai11.SuspendLayout()
        CType(Me.txtKazeiShiireKaribarai11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireZeikomi13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKazeiShiireKaribarai12.SuspendLayout()
        CType(Me.txtKazeiShiireKaribarai12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKazeiShiireKaribarai13.SuspendLayout()
        CType(Me.txtKazeiShiireKaribarai13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireZeikomi11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireZeikomi12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput4.SuspendLayout()
        CType(Me.txtKazeiShiireKingaku9E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku9D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku7E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku7D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku9F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput1.SuspendLayout()
        CType(Me.txtKazeiShiireKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku2D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku2F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku1F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku5D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku5E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku5F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku4F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku8E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku8D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku7F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku8F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(732, 548)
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
        'lblTitle2
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = appearance1
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(22, 27)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(74, 21)
        Me.lblTitle2.TabIndex = 73
        Me.lblTitle2.Text = "表 ハ"
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.pnlInput3)
        Me.pnlBase.Controls.Add(Me.pnlInput2)
        Me.pnlBase.Controls.Add(Me.pnlInput5)
        Me.pnlBase.Controls.Add(Me.pnlInput6)
        Me.pnlBase.Controls.Add(Me.pnlInput4)
        Me.pnlBase.Controls.Add(Me.pnlInput1)
        Me.pnlBase.Location = New System.Drawing.Point(4, 64)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(842, 438)
        Me.pnlBase.TabIndex = 74
        '
        'pnlInput3
        '
        Me.pnlInput3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku4F)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku5F)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku5E)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku5D)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku6E)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku6D)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku4E)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku4D)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine20)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine17)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine18)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine38)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine60)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine4)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine66)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine1)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine48)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine45)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireShotokuName)
        Me.pnlInput3.Controls.Add(Me.lbl1001x3)
        Me.pnlInput3.Controls.Add(Me.lbl0930x3)
        Me.pnlInput3.Controls.Add(Me.lblFx3x1)
        Me.pnlInput3.Controls.Add(Me.lblFx3x2)
        Me.pnlInput3.Controls.Add(Me.lblEx3x2)
        Me.pnlInput3.Controls.Add(Me.lblEx3x1)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine3)
        Me.pnlInput3.Controls.Add(Me.lblDx3x1)
        Me.pnlInput3.Controls.Add(Me.lblDx3x2)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine106)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine10)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine158)
        Me.pnlInput3.Controls.Add(Me.lblKazeiShiireKingaku5No)
        Me.pnlInput3.Controls.Add(Me.lblHeaderShotokuName3x1)
        Me.pnlInput3.Controls.Add(Me.lblKazeiShiireKingaku6No)
        Me.pnlInput3.Controls.Add(Me.lblKazeiShiireKingaku4No)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku4)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku6F)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku5)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku6)
        Me.pnlInput3.Controls.Add(Me.lblKazeiShiireKingaku4)
        Me.pnlInput3.Controls.Add(Me.lblKazeiShiireKingaku5)
        Me.pnlInput3.Controls.Add(Me.lblKazeiShiireKingaku6)
        Me.pnlInput3.Controls.Add(Me.lblHeaderShotokuName3x2)
        Me.pnlInput3.Controls.Add(Me.lblHeaderKingaku3)
        Me.pnlInput3.Location = New System.Drawing.Point(0, 293)
        Me.pnlInput3.Name = "pnlInput3"
        Me.pnlInput3.Size = New System.Drawing.Size(989, 198)
        Me.pnlInput3.TabIndex = 66
        '
        'txtKazeiShiireKingaku6E
        '
        Me.txtKazeiShiireKingaku6E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku6E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku6E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiShiireKingaku6E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku6E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku6E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku6E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku6E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku6E.Location = New System.Drawing.Point(706, 164)
        Me.txtKazeiShiireKingaku6E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku6E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku6E.Name = "txtKazeiShiireKingaku6E"
        Me.txtKazeiShiireKingaku6E.ReadOnly = True
        Me.txtKazeiShiireKingaku6E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.Exit})
        Me.txtKazeiShiireKingaku6E.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku6E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku6E.TabIndex = 23
        Me.txtKazeiShiireKingaku6E.TabStop = False
        Me.txtKazeiShiireKingaku6E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku6E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku6D
        '
        Me.txtKazeiShiireKingaku6D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku6D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku6D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiShiireKingaku6D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku6D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku6D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku6D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku6D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku6D.Location = New System.Drawing.Point(563, 164)
        Me.txtKazeiShiireKingaku6D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku6D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku6D.Name = "txtKazeiShiireKingaku6D"
        Me.txtKazeiShiireKingaku6D.ReadOnly = True
        Me.txtKazeiShiireKingaku6D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.Exit})
        Me.txtKazeiShiireKingaku6D.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku6D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku6D.TabIndex = 22
        Me.txtKazeiShiireKingaku6D.TabStop = False
        Me.txtKazeiShiireKingaku6D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku6D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku4E
        '
        Me.txtKazeiShiireKingaku4E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku4E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiShiireKingaku4E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku4E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku4E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku4E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku4E.Location = New System.Drawing.Point(705, 82)
        Me.txtKazeiShiireKingaku4E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku4E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku4E.Name = "txtKazeiShiireKingaku4E"
        Me.txtKazeiShiireKingaku4E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.Exit})
        Me.txtKazeiShiireKingaku4E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku4E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku4E.TabIndex = 15
        Me.txtKazeiShiireKingaku4E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku4E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku4D
        '
        Me.txtKazeiShiireKingaku4D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku4D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiShiireKingaku4D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku4D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku4D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku4D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku4D.Location = New System.Drawing.Point(562, 82)
        Me.txtKazeiShiireKingaku4D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku4D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku4D.Name = "txtKazeiShiireKingaku4D"
        Me.txtKazeiShiireKingaku4D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.Exit})
        Me.txtKazeiShiireKingaku4D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku4D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku4D.TabIndex = 14
        Me.txtKazeiShiireKingaku4D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku4D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.ThreeDots
        Me.JalnorexLine20.Location = New System.Drawing.Point(394, 0)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 205)
        Me.JalnorexLine20.TabIndex = 1895
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.ThreeDots
        Me.JalnorexLine17.Location = New System.Drawing.Point(702, 10)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 190)
        Me.JalnorexLine17.TabIndex = 1982
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.ThreeDots
        Me.JalnorexLine18.Location = New System.Drawing.Point(845, 32)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine18.TabIndex = 1983
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.ThreeDots
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(987, 1)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(2, 205)
        Me.JalnorexLine38.TabIndex = 2001
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Framework.UI.JalnorexLine.LineTypes.ThreeDots
        Me.JalnorexLine60.Location = New System.Drawing.Point(415, 74)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine60.TabIndex = 2000
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 155)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(987, 1)
        Me.JalnorexLine4.TabIndex = 1886
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine66.Location = New System.Drawing.Point(0, 73)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(987, 1)
        Me.JalnorexLine66.TabIndex = 63
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 114)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(987, 1)
        Me.JalnorexLine1.TabIndex = 1885
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine48.Location = New System.Drawing.Point(559, 32)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine48.TabIndex = 1973
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.ThreeDots
        Me.JalnorexLine45.LineWidth = 2
        Me.JalnorexLine45.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(2, 240)
        Me.JalnorexLine45.TabIndex = 1998
        Me.JalnorexLine45.TabStop = False
        '
        'txtKazeiShiireShotokuName
        '
        Me.txtKazeiShiireShotokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hidden, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireShotokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireShotokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKazeiShiireShotokuName.Location = New System.Drawing.Point(46, 23)
        Me.txtKazeiShiireShotokuName.MaxLength = 6
        Me.txtKazeiShiireShotokuName.Name = "txtKazeiShiireShotokuName"
        Me.txtKazeiShiireShotokuName.Partition.Positions = New Integer() {4}
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()

    End Sub

End Class
