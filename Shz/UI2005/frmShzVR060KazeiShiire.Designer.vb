Partial Class frmShzVR060KazeiShiire
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR060KazeiShiire))
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlBase = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlInput3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblFx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGx3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGx3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDEx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku5G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku6G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku4G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku5F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku4F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiShiireKingaku5E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku5D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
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
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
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
        Me.lblFGx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblFx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGx2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGx2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDEx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku3G = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine104 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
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
        Me.lblFGx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiShiireKingaku10G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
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
        Me.JalnorexLine67 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlInput6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKazeiShiireKingaku14x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku14x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku14x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku13x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku13x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku13x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireZeikomi14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireZeikomi13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine72 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine73 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiShiireKingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireZeikomi14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.pnlKazeiShiireKaribarai13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKazeiShiireKaribarai13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKaribarai13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlKazeiShiireKaribarai14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKazeiShiireKaribarai14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKaribarai14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireZeikomi13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine74 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHeaderShohizei6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine68 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine160 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku12x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku12x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku12x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku11x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku11x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireZeikomi12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireZeikomi11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHeaderShohizei6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine212 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireZeikomi12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.pnlKazeiShiireKaribarai11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKazeiShiireKaribarai11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKaribarai11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlKazeiShiireKaribarai12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKazeiShiireKaribarai12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKaribarai12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireZeikomi11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblHeaderShohizei6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine70 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine75 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlInput4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblFx4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGx4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGx4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDEx4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku8G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku9G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku7G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku8F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku7F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiShiireKingaku8E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku8D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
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
        Me.lblFGx4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblFx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku2G = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku1G = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblYen5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblYen4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFGx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDEx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGx1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGx1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEx1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine89 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine98 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblDx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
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
        Me.txtKazeiShiireKingaku2F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku1F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKazeiShiireKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlBase.SuspendLayout
        Me.pnlInput3.SuspendLayout
        CType(Me.txtKazeiShiireKingaku5G,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku6G,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku4G,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku5F,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku4F,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku5E,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku5D,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku6E,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku6D,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku4E,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku4D,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireShotokuName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku6F,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku6,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlInput2.SuspendLayout
        CType(Me.txtKazeiShiireKingaku3G,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku3D,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku3E,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku3F,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlInput5.SuspendLayout
        CType(Me.txtKazeiShiireKingaku10G,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku10F,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku10D,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku10E,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlInput6.SuspendLayout
        CType(Me.txtKazeiShiireKingaku14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireZeikomi14,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlKazeiShiireKaribarai13.SuspendLayout
        CType(Me.txtKazeiShiireKaribarai13,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlKazeiShiireKaribarai14.SuspendLayout
        CType(Me.txtKazeiShiireKaribarai14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireZeikomi13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireZeikomi12,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlKazeiShiireKaribarai11.SuspendLayout
        CType(Me.txtKazeiShiireKaribarai11,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlKazeiShiireKaribarai12.SuspendLayout
        CType(Me.txtKazeiShiireKaribarai12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireZeikomi11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku11,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlInput4.SuspendLayout
        CType(Me.txtKazeiShiireKingaku8G,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku9G,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku7G,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku8F,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku7F,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku8E,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku8D,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku9E,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku9D,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku7E,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku7D,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku9F,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku9,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlInput1.SuspendLayout
        CType(Me.txtKazeiShiireKingaku2G,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku1G,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku1D,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku2D,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku1E,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku2E,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku2F,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtKazeiShiireKingaku1F,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.TabIndex = 2000
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236,Byte),Integer), CType(CType(233,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"),System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 2000
        Me.uclFixGuide.TabStop = false
        '
        'lblTitle2
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance30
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
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = true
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
        Me.pnlInput3.Controls.Add(Me.lblFx3)
        Me.pnlInput3.Controls.Add(Me.lblGx3x1)
        Me.pnlInput3.Controls.Add(Me.lblGx3x2)
        Me.pnlInput3.Controls.Add(Me.lblEx3x2)
        Me.pnlInput3.Controls.Add(Me.lblEx3x1)
        Me.pnlInput3.Controls.Add(Me.lblDx3)
        Me.pnlInput3.Controls.Add(Me.lblDEx3)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku5G)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku6G)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku4G)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku5F)
        Me.pnlInput3.Controls.Add(Me.txtKazeiShiireKingaku4F)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine63)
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
        Me.pnlInput3.Controls.Add(Me.JalnorexLine3)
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
        Me.pnlInput3.Controls.Add(Me.lblFGx3)
        Me.pnlInput3.Location = New System.Drawing.Point(0, 293)
        Me.pnlInput3.Name = "pnlInput3"
        Me.pnlInput3.Size = New System.Drawing.Size(1132, 198)
        Me.pnlInput3.TabIndex = 2
        '
        'lblFx3
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblFx3.Appearance = Appearance45
        Me.lblFx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblFx3.Location = New System.Drawing.Point(847, 34)
        Me.lblFx3.Name = "lblFx3"
        Me.lblFx3.Size = New System.Drawing.Size(139, 38)
        Me.lblFx3.TabIndex = 2015
        Me.lblFx3.Text = "課税仕入高"
        '
        'lblGx3x1
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Bottom"
        Me.lblGx3x1.Appearance = Appearance46
        Me.lblGx3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGx3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblGx3x1.JustifyFull = true
        Me.lblGx3x1.Location = New System.Drawing.Point(989, 33)
        Me.lblGx3x1.Name = "lblGx3x1"
        Me.lblGx3x1.Size = New System.Drawing.Size(140, 20)
        Me.lblGx3x1.TabIndex = 2014
        Me.lblGx3x1.Text = "経過措置(8割控除)の"
        '
        'lblGx3x2
        '
        Appearance47.TextHAlignAsString = "Right"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblGx3x2.Appearance = Appearance47
        Me.lblGx3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGx3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblGx3x2.JustifyFull = true
        Me.lblGx3x2.Location = New System.Drawing.Point(989, 53)
        Me.lblGx3x2.Name = "lblGx3x2"
        Me.lblGx3x2.Size = New System.Drawing.Size(140, 20)
        Me.lblGx3x2.TabIndex = 2013
        Me.lblGx3x2.Text = "適用を受ける課税仕入高"
        '
        'lblEx3x2
        '
        Appearance48.TextHAlignAsString = "Right"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblEx3x2.Appearance = Appearance48
        Me.lblEx3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblEx3x2.JustifyFull = true
        Me.lblEx3x2.Location = New System.Drawing.Point(704, 53)
        Me.lblEx3x2.Name = "lblEx3x2"
        Me.lblEx3x2.Size = New System.Drawing.Size(140, 20)
        Me.lblEx3x2.TabIndex = 2012
        Me.lblEx3x2.Text = "適用を受ける課税仕入高"
        '
        'lblEx3x1
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Bottom"
        Me.lblEx3x1.Appearance = Appearance49
        Me.lblEx3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblEx3x1.JustifyFull = true
        Me.lblEx3x1.Location = New System.Drawing.Point(704, 33)
        Me.lblEx3x1.Name = "lblEx3x1"
        Me.lblEx3x1.Size = New System.Drawing.Size(140, 20)
        Me.lblEx3x1.TabIndex = 2011
        Me.lblEx3x1.Text = "経過措置(8割控除)の"
        '
        'lblDx3
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblDx3.Appearance = Appearance51
        Me.lblDx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblDx3.Location = New System.Drawing.Point(560, 34)
        Me.lblDx3.Name = "lblDx3"
        Me.lblDx3.Size = New System.Drawing.Size(141, 38)
        Me.lblDx3.TabIndex = 2010
        Me.lblDx3.Text = "課税仕入高"
        '
        'lblDEx3
        '
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Bottom"
        Me.lblDEx3.Appearance = Appearance52
        Me.lblDEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblDEx3.Location = New System.Drawing.Point(560, 11)
        Me.lblDEx3.Name = "lblDEx3"
        Me.lblDEx3.Size = New System.Drawing.Size(284, 20)
        Me.lblDEx3.TabIndex = 2008
        Me.lblDEx3.Text = "うち軽減税率6.24%適用分"
        '
        'txtKazeiShiireKingaku5G
        '
        Me.txtKazeiShiireKingaku5G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku5G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiShiireKingaku5G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku5G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku5G.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtKazeiShiireKingaku5G.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku5G.Location = New System.Drawing.Point(990, 123)
        Me.txtKazeiShiireKingaku5G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku5G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku5G.Name = "txtKazeiShiireKingaku5G"
        Me.txtKazeiShiireKingaku5G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.StepUp, GrapeCity.Win.Input.KeyActions.StepUp, GrapeCity.Win.Input.KeyActions.StepUp, GrapeCity.Win.Input.KeyActions.StepUp, GrapeCity.Win.Input.KeyActions.Complete, GrapeCity.Win.Input.KeyActions.Exit})
        Me.txtKazeiShiireKingaku5G.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku5G.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku5G.TabIndex = 25
        Me.txtKazeiShiireKingaku5G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShiireKingaku5G.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku6G
        '
        Me.txtKazeiShiireKingaku6G.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtKazeiShiireKingaku6G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku6G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiShiireKingaku6G.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtKazeiShiireKingaku6G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku6G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku6G.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtKazeiShiireKingaku6G.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku6G.Location = New System.Drawing.Point(990, 164)
        Me.txtKazeiShiireKingaku6G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku6G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku6G.Name = "txtKazeiShiireKingaku6G"
        Me.txtKazeiShiireKingaku6G.ReadOnly = true
        Me.txtKazeiShiireKingaku6G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.StepUp, GrapeCity.Win.Input.KeyActions.StepUp, GrapeCity.Win.Input.KeyActions.StepUp, GrapeCity.Win.Input.KeyActions.StepUp, GrapeCity.Win.Input.KeyActions.Complete, GrapeCity.Win.Input.KeyActions.Exit})
        Me.txtKazeiShiireKingaku6G.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku6G.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku6G.TabIndex = 30
        Me.txtKazeiShiireKingaku6G.TabStop = false
        Me.txtKazeiShiireKingaku6G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShiireKingaku6G.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku4G
        '
        Me.txtKazeiShiireKingaku4G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku4G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiShiireKingaku4G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku4G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku4G.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtKazeiShiireKingaku4G.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku4G.Location = New System.Drawing.Point(990, 82)
        Me.txtKazeiShiireKingaku4G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku4G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku4G.Name = "txtKazeiShiireKingaku4G"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
    End Sub

End Class
