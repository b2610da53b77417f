Imports Jalnorex.Ixvorio.Framework.UI


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerKazeiJigyo
    Inherits frmShz8PerTreePageBase

#Region "コントロール生成"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uclFixGuide = New JalnorexFixGuide
        Me.pnlMain = New JalnorexPanel
        Me.lblJigyoKazei34x5 = New JalnorexTransparentLabel
        Me.lblJigyoKazei34x4 = New JalnorexLabel
        Me.lblJigyoKazei34x3 = New JalnorexLabel
        Me.JalnorexLine99 = New JalnorexLine
        Me.lbl1001 = New JalnorexLabel
        Me.lbl0930 = New JalnorexLabel
        Me.JalnorexLine100 = New JalnorexLine
        Me.JalnorexLine98 = New JalnorexLine
        Me.lblJigyoKazei34x2 = New JalnorexTransparentLabel
        Me.lblJigyoKazei34x7 = New JalnorexTransparentLabel
        Me.lblJigyoKazei34x6 = New JalnorexLabel
        Me.lblJigyoKazei34x1 = New JalnorexLabel
        Me.JalnorexLine80 = New JalnorexLine
        Me.lblAx2 = New JalnorexLabel
        Me.lblAx1 = New JalnorexLabel
        Me.lblKamoku = New JalnorexLabel
        Me.JalnorexLine97 = New JalnorexLine
        Me.txtJigyoKazei34F = New JalnorexNumericEditor
        Me.txtJigyoKazei34E = New JalnorexNumericEditor
        Me.txtJigyoKazei34D = New JalnorexNumericEditor
        Me.txtJigyoKazei34C = New JalnorexNumericEditor
        Me.txtJigyoKazei34A = New JalnorexNumericEditor
        Me.lblCx2 = New JalnorexLabel
        Me.lblCx3 = New JalnorexLabel
        Me.JalnorexLine96 = New JalnorexLine
        Me.txtJigyoKazei32F = New JalnorexNumericEditor
        Me.txtJigyoKazei31F = New JalnorexNumericEditor
        Me.txtJigyoKazei30F = New JalnorexNumericEditor
        Me.JalnorexLine5 = New JalnorexLine
        Me.lblBx1 = New JalnorexLabel
        Me.txtJigyoKazei29F = New JalnorexNumericEditor
        Me.lblBx2 = New JalnorexLabel
        Me.txtJigyoKazei28F = New JalnorexNumericEditor
        Me.txtJigyoKazei27F = New JalnorexNumericEditor
        Me.txtJigyoKazei26F = New JalnorexNumericEditor
        Me.txtJigyoKazei25F = New JalnorexNumericEditor
        Me.JalnorexLine94 = New JalnorexLine
        Me.txtJigyoKazei23F = New JalnorexNumericEditor
        Me.JalnorexLine95 = New JalnorexLine
        Me.txtJigyoKazei21F = New JalnorexNumericEditor
        Me.txtJigyoKazei20F = New JalnorexNumericEditor
        Me.txtJigyoKazei19F = New JalnorexNumericEditor
        Me.JalnorexLine92 = New JalnorexLine
        Me.txtJigyoKazei17F = New JalnorexNumericEditor
        Me.txtJigyoKazei16F = New JalnorexNumericEditor
        Me.JalnorexLine93 = New JalnorexLine
        Me.txtJigyoKazei14F = New JalnorexNumericEditor
        Me.txtJigyoKazei13F = New JalnorexNumericEditor
        Me.txtJigyoKazei12F = New JalnorexNumericEditor
        Me.txtJigyoKazei11F = New JalnorexNumericEditor
        Me.txtJigyoKazei10F = New JalnorexNumericEditor
        Me.lblFx2 = New JalnorexLabel
        Me.txtJigyoKazei9F = New JalnorexNumericEditor
        Me.txtJigyoKazei8F = New JalnorexNumericEditor
        Me.JalnorexLine87 = New JalnorexLine
        Me.JalnorexLine88 = New JalnorexLine
        Me.JalnorexLine89 = New JalnorexLine
        Me.JalnorexLine90 = New JalnorexLine
        Me.txtJigyoKazei3F = New JalnorexNumericEditor
        Me.JalnorexLine91 = New JalnorexLine
        Me.txtJigyoKazei1F = New JalnorexNumericEditor
        Me.lblFx3 = New JalnorexLabel
        Me.lblFx1 = New JalnorexLabel
        Me.lblYen6 = New JalnorexLabel
        Me.JalnorexLine86 = New JalnorexLine
        Me.lblEx2 = New JalnorexLabel
        Me.lblDx2 = New JalnorexLabel
        Me.lblBx3 = New JalnorexLabel
        Me.lblKeihi = New JalnorexTransparentLabel
        Me.JalnorexLine84 = New JalnorexLine
        Me.JalnorexLine83 = New JalnorexLine
        Me.JalnorexLine82 = New JalnorexLine
        Me.JalnorexLine81 = New JalnorexLine
        Me.txtJigyoKazei33A = New JalnorexNumericEditor
        Me.lblJigyoKazei33x3 = New JalnorexTransparentLabel
        Me.lblJigyoKazei33x2 = New JalnorexLabel
        Me.lblJigyoKazei33x1 = New JalnorexLabel
        Me.txtJigyoKazei32E = New JalnorexNumericEditor
        Me.txtJigyoKazei32D = New JalnorexNumericEditor
        Me.txtJigyoKazei32C = New JalnorexNumericEditor
        Me.txtJigyoKazei32B = New JalnorexNumericEditor
        Me.txtJigyoKazei32A = New JalnorexNumericEditor
        Me.lblJigyoKazei32x3 = New JalnorexTransparentLabel
        Me.lblJigyoKazei32x2 = New JalnorexLabel
        Me.lblJigyoKazei32x1 = New JalnorexLabel
        Me.txtJigyoKazei31E = New JalnorexNumericEditor
        Me.txtJigyoKazei31D = New JalnorexNumericEditor
        Me.txtJigyoKazei31C = New JalnorexNumericEditor
        Me.txtJigyoKazei31B = New JalnorexNumericEditor
        Me.txtJigyoKazei31A = New JalnorexNumericEditor
        Me.lblJigyoKazei31x3 = New JalnorexTransparentLabel
        Me.lblJigyoKazei31x2 = New JalnorexLabel
        Me.lblJigyoKazei31x1 = New JalnorexLabel
        Me.txtJigyoKazei30E = New JalnorexNumericEditor
        Me.txtJigyoKazei30D = New JalnorexNumericEditor
        Me.txtJigyoKazei30C = New JalnorexNumericEditor
        Me.txtJigyoKazei30B = New JalnorexNumericEditor
        Me.txtJigyoKazei30A = New JalnorexNumericEditor
        Me.lblJigyoKazei30x2 = New JalnorexTransparentLabel
        Me.lblJigyoKazei30x1 = New JalnorexLabel
        Me.txtJigyoKazeiName30 = New JalnorexTextEditor
        Me.txtJigyoKazei29E = New JalnorexNumericEditor
        Me.txtJigyoKazei29D = New JalnorexNumericEditor
        Me.txtJigyoKazei29C = New JalnorexNumericEditor
        Me.txtJigyoKazei29B = New JalnorexNumericEditor
        Me.txtJigyoKazei29A = New JalnorexNumericEditor
        Me.lblJigyoKazei29x2 = New JalnorexTransparentLabel
        Me.lblJigyoKazei29x1 = New JalnorexLabel
        Me.txtJigyoKazeiName29 = New JalnorexTextEditor
        Me.txtJigyoKazei28E = New JalnorexNumericEditor
        Me.txtJigyoKazei28D = New JalnorexNumericEditor
        Me.txtJigyoKazei28C = New JalnorexNumericEditor
        Me.txtJigyoKazei28B = New JalnorexNumericEditor
        Me.txtJigyoKazei28A = New JalnorexNumericEditor
        Me.lblJigyoKazei28x2 = New JalnorexTransparentLabel
        Me.lblJigyoKazei28x1 = New JalnorexLabel
        Me.txtJigyoKazeiName28 = New JalnorexTextEditor
        Me.txtJigyoKazei27E = New JalnorexNumericEditor
        Me.txtJigyoKazei27D = New JalnorexNumericEditor
        Me.txtJigyoKazei27C = New JalnorexNumericEditor
        Me.txtJigyoKazei27B = New JalnorexNumericEditor
        Me.txtJigyoKazei27A = New JalnorexNumericEditor
        Me.lblJigyoKazei27x2 = New JalnorexTransparentLabel
        Me.lblJigyoKazei27x1 = New JalnorexLabel
        Me.txtJigyoKazeiName27 = New JalnorexTextEditor
        Me.txtJigyoKazei26E = New JalnorexNumericEditor
        Me.txtJigyoKazei26D = New JalnorexNumericEditor
        Me.txtJigyoKazei26C = New JalnorexNumericEditor
        Me.txtJigyoKazei26B = New JalnorexNumericEditor
        Me.txtJigyoKazei26A = New JalnorexNumericEditor
        Me.lblJigyoKazei26x2 = New JalnorexTransparentLabel
        Me.lblJigyoKazei26x1 = New JalnorexLabel
        Me.txtJigyoKazeiName26 = New JalnorexTextEditor
        Me.txtJigyoKazei25E = New JalnorexNumericEditor
        Me.txtJigyoKazei25D = New JalnorexNumericEditor
        Me.txtJigyoKazei25C = New JalnorexNumericEditor
        Me.txtJigyoKazei25B = New JalnorexNumericEditor
        Me.txtJigyoKazei25A = New JalnorexNumericEditor
        Me.lblJigyoKazei25x2 = New JalnorexTransparentLabel
        Me.lblJigyoKazei25x1 = New JalnorexLabel
        Me.JalnorexLine79 = New JalnorexLine
        Me.JalnorexLine78 = New JalnorexLine
        Me.JalnorexLine77 = New JalnorexLine
        Me.JalnorexLine76 = New JalnorexLine
        Me.JalnorexLine75 = New JalnorexLine
        Me.JalnorexLine74 = New JalnorexLine
        Me.JalnorexLine73 = New JalnorexLine
        Me.JalnorexLine72 = New JalnorexLine
        Me.JalnorexLine71 = New JalnorexLine
        Me.JalnorexLine70 = New JalnorexLine
        Me.txtJigyoKazei24B = New JalnorexNumericEditor
        Me.txtJigyoKazei24A = New JalnorexNumericEditor
        Me.lblJigyoKazei24x3 = New JalnorexTransparentLabel
        Me.lblJigyoKazei24x2 = New JalnorexLabel
        Me.lblJigyoKazei24x1 = New JalnorexLabel
        Me.txtJigyoKazei23E = New JalnorexNumericEditor
        Me.txtJigyoKazei23D = New JalnorexNumericEditor
        Me.txtJigyoKazei23C = New JalnorexNumericEditor
        Me.txtJigyoKazei23B = New JalnorexNumericEditor
        Me.txtJigyoKazei23A = New JalnorexNumericEditor
        Me.lblJigyoKazei23x3 = New JalnorexTransparentLabel
        Me.lblJigyoKazei23x2 = New JalnorexLabel
        Me.lblJigyoKazei23x1 = New JalnorexLabel
        Me.JalnorexLine69 = New JalnorexLine
        Me.JalnorexLine68 = New JalnorexLine
        Me.JalnorexLine67 = New JalnorexLine
        Me.txtJigyoKazei22B = New JalnorexNumericEditor
        Me.txtJigyoKazei22A = New JalnorexNumericEditor
        Me.lblJigyoKazei22x3 = New JalnorexTransparentLabel
        Me.lblJigyoKazei22x2 = New JalnorexLabel
        Me.lblJigyoKazei22x1 = New JalnorexLabel
        Me.txtJigyoKazei21E = New JalnorexNumericEditor
        Me.txtJigyoKazei21D = New JalnorexNumericEditor
        Me.txtJigyoKazei21C = New JalnorexNumericEditor
        Me.txtJigyoKazei21B = New JalnorexNumericEditor
        Me.txtJigyoKazei21A = New JalnorexNumericEditor
        Me.lblJigyoKazei21x3 = New JalnorexTransparentLabel
        Me.lblJigyoKazei21x2 = New JalnorexLabel
        Me.lblJigyoKazei21x1 = New JalnorexLabel
        Me.JalnorexLine66 = New JalnorexLine
        Me.JalnorexLine65 = New JalnorexLine
        Me.JalnorexLine64 = New JalnorexLine
        Me.JalnorexLine63 = New JalnorexLine
        Me.txtJigyoKazei20E = New JalnorexNumericEditor
        Me.txtJigyoKazei20D = New JalnorexNumericEditor
        Me.txtJigyoKazei20C = New JalnorexNumericEditor
        Me.txtJigyoKazei20B = New JalnorexNumericEditor
        Me.txtJigyoKazei20A = New JalnorexNumericEditor
        Me.lblJigyoKazei20x2 = New JalnorexLabel
        Me.lblJigyoKazei20x1 = New JalnorexLabel
        Me.txtJigyoKazei19E = New JalnorexNumericEditor
        Me.txtJigyoKazei19D = New JalnorexNumericEditor
        Me.txtJigyoKazei19C = New JalnorexNumericEditor
        Me.txtJigyoKazei19B = New JalnorexNumericEditor
        Me.txtJigyoKazei19A = New JalnorexNumericEditor
        Me.lblJigyoKazei19x2 = New JalnorexLabel
        Me.lblJigyoKazei19x1 = New JalnorexLabel
        Me.JalnorexLine62 = New JalnorexLine
        Me.JalnorexLine61 = New JalnorexLine
        Me.JalnorexLine60 = New JalnorexLine
        Me.txtJigyoKazei18B = New JalnorexNumericEditor
        Me.txtJigyoKazei18A = New JalnorexNumericEditor
        Me.lblJigyoKazei18x2 = New JalnorexLabel
        Me.lblJigyoKazei18x1 = New JalnorexLabel
        Me.txtJigyoKazei17E = New JalnorexNumericEditor
        Me.txtJigyoKazei17D = New JalnorexNumericEditor
        Me.txtJigyoKazei17C = New JalnorexNumericEditor
        Me.JalnorexLine59 = New JalnorexLine
        Me.txtJigyoKazei17A = New JalnorexNumericEditor
        Me.lblJigyoKazei17x2 = New JalnorexLabel
        Me.lblJigyoKazei17x1 = New JalnorexLabel
        Me.txtJigyoKazei16E = New JalnorexNumericEditor
        Me.txtJigyoKazei16D = New JalnorexNumericEditor
        Me.txtJigyoKazei16C = New JalnorexNumericEditor
        Me.JalnorexLine58 = New JalnorexLine
        Me.txtJigyoKazei16A = New JalnorexNumericEditor
        Me.lblJigyoKazei16x2 = New JalnorexLabel
        Me.lblJigyoKazei16x1 = New JalnorexLabel
        Me.JalnorexLine57 = New JalnorexLine
        Me.JalnorexLine56 = New JalnorexLine
        Me.JalnorexLine55 = New JalnorexLine
        Me.txtJigyoKazei15B = New JalnorexNumericEditor
        Me.txtJigyoKazei15A = New JalnorexNumericEditor
        Me.lblJigyoKazei15x2 = New JalnorexLabel
        Me.lblJigyoKazei15x1 = New JalnorexLabel
        Me.txtJigyoKazei14E = New JalnorexNumericEditor
        Me.txtJigyoKazei14D = New JalnorexNumericEditor
        Me.txtJigyoKazei14C = New JalnorexNumericEditor
        Me.txtJigyoKazei14B = New JalnorexNumericEditor
        Me.txtJigyoKazei14A = New JalnorexNumericEditor
        Me.lblJigyoKazei14x2 = New JalnorexLabel
        Me.lblJigyoKazei14x1 = New JalnorexLabel
        Me.txtJigyoKazei13E = New JalnorexNumericEditor
        Me.txtJigyoKazei13D = New JalnorexNumericEditor
        Me.txtJigyoKazei13C = New JalnorexNumericEditor
        Me.txtJigyoKazei13B = New JalnorexNumericEditor
        Me.txtJigyoKazei13A = New JalnorexNumericEditor
        Me.lblJigyoKazei13x2 = New JalnorexLabel
        Me.lblJigyoKazei13x1 = New JalnorexLabel
        Me.txtJigyoKazei12E = New JalnorexNumericEditor
        Me.txtJigyoKazei12D = New JalnorexNumericEditor
        Me.txtJigyoKazei12C = New JalnorexNumericEditor
        Me.txtJigyoKazei12B = New JalnorexNumericEditor
        Me.txtJigyoKazei12A = New JalnorexNumericEditor
        Me.lblJigyoKazei12x2 = New JalnorexLabel
        Me.lblJigyoKazei12x1 = New JalnorexLabel
        Me.txtJigyoKazei11E = New JalnorexNumericEditor
        Me.txtJigyoKazei11D = New JalnorexNumericEditor
        Me.txtJigyoKazei11C = New JalnorexNumericEditor
        Me.txtJigyoKazei11B = New JalnorexNumericEditor
        Me.txtJigyoKazei11A = New JalnorexNumericEditor
        Me.lblJigyoKazei11x2 = New JalnorexLabel
        Me.lblJigyoKazei11x1 = New JalnorexLabel
        Me.txtJigyoKazei10E = New JalnorexNumericEditor
        Me.txtJigyoKazei10D = New JalnorexNumericEditor
        Me.txtJigyoKazei10C = New JalnorexNumericEditor
        Me.JalnorexLine54 = New JalnorexLine
        Me.txtJigyoKazei10A = New JalnorexNumericEditor
        Me.lblJigyoKazei10x2 = New JalnorexLabel
        Me.lblJigyoKazei10x1 = New JalnorexLabel
        Me.txtJigyoKazei9E = New JalnorexNumericEditor
        Me.txtJigyoKazei9D = New JalnorexNumericEditor
        Me.txtJigyoKazei9C = New JalnorexNumericEditor
        Me.txtJigyoKazei9B = New JalnorexNumericEditor
        Me.txtJigyoKazei9A = New JalnorexNumericEditor
        Me.lblJigyoKazei9x2 = New JalnorexLabel
        Me.lblJigyoKazei9x1 = New JalnorexLabel
        Me.txtJigyoKazei8E = New JalnorexNumericEditor
        Me.txtJigyoKazei8D = New JalnorexNumericEditor
        Me.txtJigyoKazei8C = New JalnorexNumericEditor
        Me.txtJigyoKazei8B = New JalnorexNumericEditor
        Me.txtJigyoKazei8A = New JalnorexNumericEditor
        Me.lblJigyoKazei8x2 = New JalnorexLabel
        Me.JalnorexLine53 = New JalnorexLine
        Me.JalnorexLine52 = New JalnorexLine
        Me.JalnorexLine51 = New JalnorexLine
        Me.JalnorexLine50 = New JalnorexLine
        Me.JalnorexLine49 = New JalnorexLine
        Me.JalnorexLine48 = New JalnorexLine
        Me.JalnorexLine47 = New JalnorexLine
        Me.JalnorexLine46 = New JalnorexLine
        Me.JalnorexLine45 = New JalnorexLine
        Me.JalnorexLine44 = New JalnorexLine
        Me.JalnorexLine43 = New JalnorexLine
        Me.JalnorexLine42 = New JalnorexLine
        Me.lblJigyoKazei8x1 = New JalnorexLabel
        Me.JalnorexLine41 = New JalnorexLine
        Me.JalnorexLine40 = New JalnorexLine
        Me.JalnorexLine39 = New JalnorexLine
        Me.JalnorexLine38 = New JalnorexLine
        Me.JalnorexLine37 = New JalnorexLine
        Me.JalnorexLine36 = New JalnorexLine
        Me.txtJigyoKazei7A = New JalnorexNumericEditor
        Me.lblJigyoKazei7x2 = New JalnorexLabel
        Me.lblJigyoKazei7x1 = New JalnorexLabel
        Me.JalnorexLine35 = New JalnorexLine
        Me.JalnorexLine34 = New JalnorexLine
        Me.JalnorexLine33 = New JalnorexLine
        Me.JalnorexLine32 = New JalnorexLine
        Me.JalnorexLine31 = New JalnorexLine
        Me.txtJigyoKazei6A = New JalnorexNumericEditor
        Me.JalnorexLine30 = New JalnorexLine
        Me.JalnorexLine29 = New JalnorexLine
        Me.JalnorexLine28 = New JalnorexLine
        Me.JalnorexLine27 = New JalnorexLine
        Me.txtJigyoKazei5A = New JalnorexNumericEditor
        Me.JalnorexLine26 = New JalnorexLine
        Me.JalnorexLine25 = New JalnorexLine
        Me.JalnorexLine24 = New JalnorexLine
        Me.JalnorexLine23 = New JalnorexLine
        Me.txtJigyoKazei4A = New JalnorexNumericEditor
        Me.txtJigyoKazei3E = New JalnorexNumericEditor
        Me.txtJigyoKazei3D = New JalnorexNumericEditor
        Me.txtJigyoKazei3C = New JalnorexNumericEditor
        Me.txtJigyoKazei3B = New JalnorexNumericEditor
        Me.txtJigyoKazei3A = New JalnorexNumericEditor
        Me.JalnorexLine22 = New JalnorexLine
        Me.JalnorexLine21 = New JalnorexLine
        Me.JalnorexLine20 = New JalnorexLine
        Me.JalnorexLine19 = New JalnorexLine
        Me.txtJigyoKazei1E = New JalnorexNumericEditor
        Me.txtJigyoKazei1D = New JalnorexNumericEditor
        Me.txtJigyoKazei1C = New JalnorexNumericEditor
        Me.txtJigyoKazei1B = New JalnorexNumericEditor
        Me.txtJigyoKazei1A = New JalnorexNumericEditor
        Me.txtJigyoKazei2A = New JalnorexNumericEditor
        Me.lblJigyoKazei6x2 = New JalnorexLabel
        Me.lblJigyoKazei5x2 = New JalnorexLabel
        Me.lblJigyoKazei4x2 = New JalnorexLabel
        Me.lblJigyoKazei3x2 = New JalnorexLabel
        Me.lblJigyoKazei2x2 = New JalnorexLabel
        Me.lblJigyoKazei6x1 = New JalnorexLabel
        Me.lblJigyoKazei5x1 = New JalnorexLabel
        Me.lblJigyoKazei4x1 = New JalnorexLabel
        Me.lblJigyoKazei3x1 = New JalnorexLabel
        Me.lblJigyoKazei2x1 = New JalnorexLabel
        Me.JalnorexLine18 = New JalnorexLine
        Me.JalnorexLine17 = New JalnorexLine
        Me.JalnorexLine4 = New JalnorexLine
        Me.JalnorexLine3 = New JalnorexLine
        Me.JalnorexLine2 = New JalnorexLine
        Me.lblEx3 = New JalnorexLabel
        Me.lblEx1 = New JalnorexLabel
        Me.lblDx1 = New JalnorexLabel
        Me.lblDx3 = New JalnorexLabel
        Me.lblCx1 = New JalnorexLabel
        Me.lblBx4 = New JalnorexLabel
        Me.lblYen5 = New JalnorexLabel
        Me.lblYen4 = New JalnorexLabel
        Me.lblYen3 = New JalnorexLabel
        Me.lblYen2 = New JalnorexLabel
        Me.JalnorexLine1 = New JalnorexLine
        Me.lblYen1 = New JalnorexLabel
        Me.JalnorexLine16 = New JalnorexLine
        Me.lblJigyoKazei1x2 = New JalnorexLabel
        Me.JalnorexLine15 = New JalnorexLine
        Me.JalnorexLine14 = New JalnorexLine
        Me.JalnorexLine13 = New JalnorexLine
        Me.txtJigyoKazeiName25 = New JalnorexTextEditor
        Me.JalnorexLine12 = New JalnorexLine
        Me.lblUriageGenka = New JalnorexTransparentLabel
        Me.JalnorexLine11 = New JalnorexLine
        Me.lblJigyoKazei1x3 = New JalnorexLabel
        Me.JalnorexLine8 = New JalnorexLine
        Me.JalnorexLine7 = New JalnorexLine
        Me.JalnorexLine6 = New JalnorexLine
        Me.lblJigyoKazei1x1 = New JalnorexLabel
        Me.JalnorexLine9 = New JalnorexLine
        Me.JalnorexLine10 = New JalnorexLine
        Me.JalnorexLine85 = New JalnorexLine
        Me.lblJigyoShotoku = New JalnorexLabel
        Me.lblTitle1 = New JalnorexLabel
        Me.lblTitle2 = New JalnorexLabel
        Me.pnlMain.SuspendLayout()
        CType(Me.txtJigyoKazei34F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei34E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei34D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei34C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei34A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei32F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei31F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei30F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei29F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei28F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei27F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei26F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei25F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei23F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei21F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei20F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei19F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei17F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei16F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei14F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei13F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei12F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei11F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei10F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei9F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei8F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei3F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei1F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei33A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei32E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei32D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei32C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei32B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei32A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei31E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei31D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei31C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei31B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei31A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei30E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei30D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei30C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei30B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei30A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazeiName30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei29E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei29D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei29C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei29B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei29A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazeiName29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei28E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei28D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei28C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei28B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei28A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazeiName28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei27E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei27D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei27C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei27B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei27A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazeiName27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei26E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei26D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei26C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei26B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei26A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazeiName26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei25E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei25D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei25C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei25B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei25A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei24B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei24A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei23E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei23D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei23C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei23B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei23A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei22B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei22A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei21E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei21D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei21C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei21B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei21A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei20E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei20D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei20C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei20B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei20A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei19E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei19D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei19C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei19B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei19A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei18B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei18A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei17E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei17D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei17C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei17A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei16E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei16D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei16C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei16A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei15B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei15A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei14E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei14D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei14C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei14B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei14A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei13E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei13D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei13C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei13B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei13A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei12E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei12D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei12C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei12B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei12A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei11E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei11D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei11C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei11B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei11A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei10E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei10D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei10C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei10A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei9E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei9D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei9C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei9B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei9A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei8E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei8D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei8C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei8B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei8A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei7A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei6A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei5A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei4A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei3D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei3A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazei2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKazeiName25, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei34x5)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei34x4)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei34x3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine99)
        Me.pnlMain.Controls.Add(Me.lbl1001)
        Me.pnlMain.Controls.Add(Me.lbl0930)
        Me.pnlMain.Controls.Add(Me.JalnorexLine100)
        Me.pnlMain.Controls.Add(Me.JalnorexLine98)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei34x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei34x7)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei34x6)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei34x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine80)
        Me.pnlMain.Controls.Add(Me.lblAx2)
        Me.pnlMain.Controls.Add(Me.lblAx1)
        Me.pnlMain.Controls.Add(Me.lblKamoku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine97)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei34F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei34E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei34D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei34C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei34A)
        Me.pnlMain.Controls.Add(Me.lblCx2)
        Me.pnlMain.Controls.Add(Me.lblCx3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine96)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei32F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei31F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei30F)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.lblBx1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei29F)
        Me.pnlMain.Controls.Add(Me.lblBx2)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei28F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei27F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei26F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei25F)
        Me.pnlMain.Controls.Add(Me.JalnorexLine94)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei23F)
        Me.pnlMain.Controls.Add(Me.JalnorexLine95)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei21F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei20F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei19F)
        Me.pnlMain.Controls.Add(Me.JalnorexLine92)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei17F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei16F)
        Me.pnlMain.Controls.Add(Me.JalnorexLine93)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei14F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei13F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei12F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei11F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei10F)
        Me.pnlMain.Controls.Add(Me.lblFx2)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei9F)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei8F)
        Me.pnlMain.Controls.Add(Me.JalnorexLine87)
        Me.pnlMain.Controls.Add(Me.JalnorexLine88)
        Me.pnlMain.Controls.Add(Me.JalnorexLine89)
        Me.pnlMain.Controls.Add(Me.JalnorexLine90)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei3F)
        Me.pnlMain.Controls.Add(Me.JalnorexLine91)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei1F)
        Me.pnlMain.Controls.Add(Me.lblFx3)
        Me.pnlMain.Controls.Add(Me.lblFx1)
        Me.pnlMain.Controls.Add(Me.lblYen6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine86)
        Me.pnlMain.Controls.Add(Me.lblEx2)
        Me.pnlMain.Controls.Add(Me.lblDx2)
        Me.pnlMain.Controls.Add(Me.lblBx3)
        Me.pnlMain.Controls.Add(Me.lblKeihi)
        Me.pnlMain.Controls.Add(Me.JalnorexLine84)
        Me.pnlMain.Controls.Add(Me.JalnorexLine83)
        Me.pnlMain.Controls.Add(Me.JalnorexLine82)
        Me.pnlMain.Controls.Add(Me.JalnorexLine81)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei33A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei33x3)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei33x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei33x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei32E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei32D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei32C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei32B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei32A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei32x3)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei32x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei32x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei31E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei31D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei31C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei31B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei31A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei31x3)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei31x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei31x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei30E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei30D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei30C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei30B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei30A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei30x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei30x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazeiName30)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei29E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei29D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei29C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei29B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei29A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei29x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei29x1)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
    End Sub

#End Region

End Class
