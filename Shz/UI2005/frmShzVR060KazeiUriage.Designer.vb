Partial Class frmShzVR060KazeiUriage
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR060KazeiUriage))
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblYen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFx1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFx1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine89 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine98 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriageKingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageKingaku1D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiUriageKingaku2D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblHeaderJigyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageKingaku2F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiUriageKingaku1F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKazeiUriageKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKazeiUriageKingaku8F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiUriageKingaku7F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiUriageKingaku8D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku9D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku7D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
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
        Me.lblFx4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFx4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine268 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine320 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiUriageKingaku9F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiUriageKingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderGyomu4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiUriageKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine160 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriageKingaku12x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku12x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku12x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriageKingaku11x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku11x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageZeikomi12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageZeikomi11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHeaderJoto6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine212 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriageKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiUriageKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageZeikomi12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.pnlKazeiUriageKariuke11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKazeiUriageKariuke11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiUriageKariuke11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlKazeiUriageKariuke12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKazeiUriageKariuke12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageKariuke12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiUriageKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageZeikomi11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.pnlInput5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriageKingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiUriageKingaku10F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine374 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine375 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiUriageKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku10D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiUriageKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFx2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFx2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblDx2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine104 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriageKingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku3D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHeaderFudosan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageKingaku3F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblHeaderKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKazeiUriageKingaku5F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiUriageKingaku4F = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiUriageKingaku5D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku6D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku4D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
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
        Me.txtKazeiUriageShotokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblFx3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFx3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDx3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine106 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine158 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriageKingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderShotokuName3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku6F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiUriageKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderShotokuName3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlBase = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlInput1.SuspendLayout()
        CType(Me.txtKazeiUriageKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku2D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku2F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku1F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput4.SuspendLayout()
        CType(Me.txtKazeiUriageKingaku8F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku7F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku8D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku9D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku7D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku9F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput6.SuspendLayout()
        CType(Me.txtKazeiUriageKingaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageZeikomi12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKazeiUriageKariuke11.SuspendLayout()
        CType(Me.txtKazeiUriageKariuke11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKazeiUriageKariuke12.SuspendLayout()
        CType(Me.txtKazeiUriageKariuke12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageZeikomi11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput5.SuspendLayout()
        CType(Me.txtKazeiUriageKingaku10F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku10D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput2.SuspendLayout()
        CType(Me.txtKazeiUriageKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku3D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku3F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput3.SuspendLayout()
        CType(Me.txtKazeiUriageKingaku5F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku4F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku5D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku6D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageShotokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku6F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBase.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(759, 540)
        Me.btnAffirmation.TabIndex = 2000
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(873, 75)
        Me.uclFixGuide.TabIndex = 2000
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle1
        '
        Appearance90.TextHAlignAsString = "Center"
        Me.lblTitle1.Appearance = Appearance90
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(352, 28)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(141, 18)
        Me.lblTitle1.TabIndex = 60
        Me.lblTitle1.Text = "課税売上高計算表"
        '
        'lblTitle2
        '
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance74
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
        Me.pnlInput1.Controls.Add(Me.JalnorexLine56)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine19)
        Me.pnlInput1.Controls.Add(Me.lblYen3)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine62)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine37)
        Me.pnlInput1.Controls.Add(Me.lblFx1x1)
        Me.pnlInput1.Controls.Add(Me.lblFx1x2)
        Me.pnlInput1.Controls.Add(Me.lblDx1x2)
        Me.pnlInput1.Controls.Add(Me.lblDx1x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine21)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine89)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine98)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku1No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku2No)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku1)
        Me.pnlInput1.Controls.Add(Me.lblYen1)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku2)
        Me.pnlInput1.Controls.Add(Me.lblYen2)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku1D)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku2D)
        Me.pnlInput1.Controls.Add(Me.lblHeaderJigyo1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku1)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingaku1)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku2F)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku1F)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku2)
        Me.pnlInput1.Location = New System.Drawing.Point(0, 0)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(846, 134)
        Me.pnlInput1.TabIndex = 64
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TLBR
        Me.JalnorexLine14.Location = New System.Drawing.Point(559, 9)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(287, 1)
        Me.JalnorexLine14.TabIndex = 1784
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TLBR
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 91)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(845, 1)
        Me.JalnorexLine6.TabIndex = 1875
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TLBR
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 50)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(845, 2)
        Me.JalnorexLine32.TabIndex = 1786
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(702, 9)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine28.TabIndex = 1954
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.Location = New System.Drawing.Point(559, 9)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine39.TabIndex = 1922
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(844, 2)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(2, 130)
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
        'lblYen3
        '
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(829, 53)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(13, 11)
        Me.lblYen3.TabIndex = 1988
        Me.lblYen3.Text = "円"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.Location = New System.Drawing.Point(415, 50)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine62.TabIndex = 1987
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(2, 130)
        Me.JalnorexLine37.TabIndex = 63
        Me.JalnorexLine37.TabStop = False
        '
        'lblFx1x1
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Bottom"
        Me.lblFx1x1.Appearance = Appearance54
        Me.lblFx1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx1x1.JustifyFull = True
        Me.lblFx1x1.Location = New System.Drawing.Point(711, 9)
        Me.lblFx1x1.Name = "lblFx1x1"
        Me.lblFx1x1.Size = New System.Drawing.Size(129, 20)
        Me.lblFx1x1.TabIndex = 1983
        Me.lblFx1x1.Text = "うち標準税率"
        '
        'lblFx1x2
        '
        Appearance56.TextHAlignAsString = "Right"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblFx1x2.Appearance = Appearance56
        Me.lblFx1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx1x2.Location = New System.Drawing.Point(740, 29)
        Me.lblFx1x2.Name = "lblFx1x2"
        Me.lblFx1x2.Size = New System.Drawing.Size(100, 20)
        Me.lblFx1x2.TabIndex = 1982
        Me.lblFx1x2.Text = "7.8％適用分"
        '
        'lblDx1x2
        '
        Appearance36.TextHAlignAsString = "Right"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblDx1x2.Appearance = Appearance36
        Me.lblDx1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx1x2.Location = New System.Drawing.Point(597, 29)
        Me.lblDx1x2.Name = "lblDx1x2"
        Me.lblDx1x2.Size = New System.Drawing.Size(100, 20)
        Me.lblDx1x2.TabIndex = 1981
        Me.lblDx1x2.Text = "6.24％適用分"
        '
        'lblDx1x1
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Bottom"
        Me.lblDx1x1.Appearance = Appearance55
        Me.lblDx1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx1x1.JustifyFull = True
        Me.lblDx1x1.Location = New System.Drawing.Point(568, 9)
        Me.lblDx1x1.Name = "lblDx1x1"
        Me.lblDx1x1.Size = New System.Drawing.Size(129, 20)
        Me.lblDx1x1.TabIndex = 1980
        Me.lblDx1x1.Text = "うち軽減税率"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(394, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 134)
        Me.JalnorexLine21.TabIndex = 1979
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine89.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TLBR
        Me.JalnorexLine89.LineWidth = 2
        Me.JalnorexLine89.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(846, 2)
        Me.JalnorexLine89.TabIndex = 1878
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine98.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TLBR
        Me.JalnorexLine98.LineWidth = 2
        Me.JalnorexLine98.Location = New System.Drawing.Point(0, 132)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(846, 2)
        Me.JalnorexLine98.TabIndex = 38
        Me.JalnorexLine98.TabStop = False
        '
        'lblKazeiUriageKingaku1No
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku1No.Appearance = Appearance57
        Me.lblKazeiUriageKingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku1No.Location = New System.Drawing.Point(396, 54)
        Me.lblKazeiUriageKingaku1No.Name = "lblKazeiUriageKingaku1No"
        Me.lblKazeiUriageKingaku1No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku1No.TabIndex = 11
        Me.lblKazeiUriageKingaku1No.Text = "①"
        '
        'lblKazeiUriageKingaku2No
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku2No.Appearance = Appearance58
        Me.lblKazeiUriageKingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku2No.Location = New System.Drawing.Point(396, 94)
        Me.lblKazeiUriageKingaku2No.Name = "lblKazeiUriageKingaku2No"
        Me.lblKazeiUriageKingaku2No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku2No.TabIndex = 18
        Me.lblKazeiUriageKingaku2No.Text = "②"
        '
        'txtKazeiUriageKingaku1
        '
        Me.txtKazeiUriageKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKazeiUriageKingaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1.Location = New System.Drawing.Point(418, 65)
        Me.txtKazeiUriageKingaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku1.Name = "txtKazeiUriageKingaku1"
        Me.txtKazeiUriageKingaku1.ReadOnly = True
        Me.txtKazeiUriageKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Complete, GrapeCity.Win.Input.KeyActions.CompleteBackward})
        Me.txtKazeiUriageKingaku1.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1.TabIndex = 0
        Me.txtKazeiUriageKingaku1.TabStop = False
        Me.txtKazeiUriageKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblYen1
        '
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(543, 53)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(13, 11)
        Me.lblYen1.TabIndex = 1773
        Me.lblYen1.Text = "円"
        '
        'txtKazeiUriageKingaku2
        '
        Me.txtKazeiUriageKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKazeiUriageKingaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2.Location = New System.Drawing.Point(418, 100)
        Me.txtKazeiUriageKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku2.Name = "txtKazeiUriageKingaku2"
        Me.txtKazeiUriageKingaku2.ReadOnly = True
        Me.txtKazeiUriageKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Complete, GrapeCity.Win.Input.KeyActions.CompleteBackward})
        Me.txtKazeiUriageKingaku2.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2.TabIndex = 4
        Me.txtKazeiUriageKingaku2.TabStop = False
        Me.txtKazeiUriageKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblYen2
        '
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(686, 53)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(13, 11)
        Me.lblYen2.TabIndex = 1775
        Me.lblYen2.Text = "円"
        '
        'txtKazeiUriageKingaku1D
        '
        Me.txtKazeiUriageKingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku1D.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKazeiUriageKingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1D.Location = New System.Drawing.Point(562, 65)
        Me.txtKazeiUriageKingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku1D.Name = "txtKazeiUriageKingaku1D"
        Me.txtKazeiUriageKingaku1D.ReadOnly = True
        Me.txtKazeiUriageKingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Complete, GrapeCity.Win.Input.KeyActions.CompleteBackward})
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
