Option Strict Off
Option Explicit On
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.Library.DateTypeEx
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.UI2005.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Shz.Data2005.Common
Imports Jalnorex.Ixvorio.Shz.Data2005.Util
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class frmShzShireKojoMeisai
    Inherits frmShzTreePageBase

#Region "Windows フォーム デザイナで生成されたコード"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojinJigyosha = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtShutokuNengappi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtShutokuNengappi3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtShutokuNengappi4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtShutokuNengappi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblICalc = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblRoCalc = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblCalc = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblRo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblI = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine85 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtTorihikisakiAddress4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtTorihikisakiAddress3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtTorihikisakiAddress2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtTorihikisakiSimei4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtTorihikisakiSimei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtTorihikisakiSimei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtShutokuKakaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShutokuKakaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShutokuKakaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtSisanShurui4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtSisanShurui3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtSisanShurui2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine70 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine72 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine73 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine67 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine68 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtTorihikisakiAddress1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtTorihikisakiSimei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtSisanShurui1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtShotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblShotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtShutokuKakaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblTorihikisakiSmei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShutokuKakaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtTokushuJijo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtShiireKojo12Kazeishiire = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo11Kazeishiire = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo11Ro = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo11I = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo13Kazeishiire = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo10Kazeishiire = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo10Ro = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo10I = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo9Kazeishiire = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo9Ro = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo9I = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo8Kazeishiire = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo8Ro = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo8I = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo7Kazeishiire = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo7Ro = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo7I = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo6Kazeishiire = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo6Ro = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo6I = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo5Kazeishiire = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo4Kazeishiire = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo4Ro = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo4I = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo3Kazeishiire = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo3Ro = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo3I = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo2Kazeishiire = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo5Ro = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtShiireKojo5I = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtShiireKojo2Ro = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtShiireKojo2I = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtSonota = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.chkSiireKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkKoteiSisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkSonota = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.txtShiireKojo1Ro = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtShiireKojo1Kazeishiire = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShiireKojo1I = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKazeisiiredaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblRoran = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIran = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine88 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine87 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine86 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine80 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTokushuJijo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTorihikisakiAddress1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShutokuNengappi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSisanShurui1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKoteiSisanShutokuJokyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKanpuSinkokuRiyu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblSiireKojogaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSiireKojogaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeisiiredakaGokei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeisiiredakaGokei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSyokeiS2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSyokeiS1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShutokugaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKoteisisan3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblHitsuyoKeihi3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSiireKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblSyokeiF2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSyokeiF1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShutokugaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKoteisisan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblHitsuyoKeihi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiSirefakaKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSyokeiJ2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSyokeiJ1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShutokugaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKoteisisan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSeihinGenka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSiireKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblHitsuyoKeihi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblJigyoShotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine82 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine83 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine84 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKeiriHoushiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbKoteiGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New System.Windows.Forms.Label
        Me.lblShinChuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlHeader.SuspendLayout()
        CType(Me.txtShutokuKakaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuKakaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuKakaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuKakaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo12Kazeishiire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo11Kazeishiire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo11Ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo11I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo13Kazeishiire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo10Kazeishiire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo10Ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo10I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo9Kazeishiire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo9Ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo9I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo8Kazeishiire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo8Ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo8I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo7Kazeishiire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo7Ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo7I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo6Kazeishiire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo6Ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo6I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo5Kazeishiire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo4Kazeishiire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo4Ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo4I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo3Kazeishiire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo3Ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo3I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo2Kazeishiire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo5Ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo5I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo2Ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo2I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSiireKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKoteiSisan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSonota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo1Ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo1Kazeishiire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireKojo1I, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 44
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(260, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(228, 15)
        Me.lblTitle.TabIndex = 62
        Me.lblTitle.Text = "仕入控除税額に関する明細書"
        '
        'lblKojinJigyosha
        '
        Me.lblKojinJigyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinJigyosha.Location = New System.Drawing.Point(472, 12)
        Me.lblKojinJigyosha.Name = "lblKojinJigyosha"
        Me.lblKojinJigyosha.Size = New System.Drawing.Size(144, 15)
        Me.lblKojinJigyosha.TabIndex = 63
        Me.lblKojinJigyosha.Text = "（個人事業者用）"
        '
        'pnlHeader
        '
        Me.pnlHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHeader.AutoScroll = True
        Me.pnlHeader.Controls.Add(Me.txtShutokuNengappi2)
        Me.pnlHeader.Controls.Add(Me.txtShutokuNengappi3)
        Me.pnlHeader.Controls.Add(Me.txtShutokuNengappi4)
        Me.pnlHeader.Controls.Add(Me.txtShutokuNengappi1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine21)
        Me.pnlHeader.Controls.Add(Me.lblICalc)
        Me.pnlHeader.Controls.Add(Me.lblRoCalc)
        Me.pnlHeader.Controls.Add(Me.lblCalc)
        Me.pnlHeader.Controls.Add(Me.lblRo)
        Me.pnlHeader.Controls.Add(Me.lblI)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine48)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine85)
        Me.pnlHeader.Controls.Add(Me.txtTorihikisakiAddress4)
        Me.pnlHeader.Controls.Add(Me.txtTorihikisakiAddress3)
        Me.pnlHeader.Controls.Add(Me.txtTorihikisakiAddress2)
        Me.pnlHeader.Controls.Add(Me.txtTorihikisakiSimei4)
        Me.pnlHeader.Controls.Add(Me.txtTorihikisakiSimei3)
        Me.pnlHeader.Controls.Add(Me.txtTorihikisakiSimei2)
        Me.pnlHeader.Controls.Add(Me.txtShutokuKakaku4)
        Me.pnlHeader.Controls.Add(Me.txtShutokuKakaku3)
        Me.pnlHeader.Controls.Add(Me.txtShutokuKakaku2)
        Me.pnlHeader.Controls.Add(Me.txtSisanShurui4)
        Me.pnlHeader.Controls.Add(Me.txtSisanShurui3)
        Me.pnlHeader.Controls.Add(Me.txtSisanShurui2)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine69)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine70)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine71)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine72)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine73)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine59)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine65)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine66)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine67)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine68)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine58)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine8)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine7)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine2)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine6)
        Me.pnlHeader.Controls.Add(Me.txtTorihikisakiAddress1)
        Me.pnlHeader.Controls.Add(Me.txtTorihikisakiSimei1)
        Me.pnlHeader.Controls.Add(Me.txtSisanShurui1)
        Me.pnlHeader.Controls.Add(Me.txtShotoku)
        Me.pnlHeader.Controls.Add(Me.lblShotoku)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine1)
        Me.pnlHeader.Controls.Add(Me.txtShutokuKakaku1)
        Me.pnlHeader.Controls.Add(Me.lblTorihikisakiSmei1)
        Me.pnlHeader.Controls.Add(Me.lblShutokuKakaku1)
        Me.pnlHeader.Controls.Add(Me.txtTokushuJijo)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo12Kazeishiire)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo11Kazeishiire)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo11Ro)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo11I)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo13Kazeishiire)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo10Kazeishiire)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo10Ro)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo10I)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo9Kazeishiire)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo9Ro)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo9I)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo8Kazeishiire)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo8Ro)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo8I)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo7Kazeishiire)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo7Ro)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo7I)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo6Kazeishiire)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo6Ro)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo6I)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo5Kazeishiire)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo4Kazeishiire)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo4Ro)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo4I)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo3Kazeishiire)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo3Ro)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo3I)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo2Kazeishiire)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo5Ro)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo5I)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo2Ro)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo2I)
        Me.pnlHeader.Controls.Add(Me.txtSonota)
        Me.pnlHeader.Controls.Add(Me.chkSiireKingaku)
        Me.pnlHeader.Controls.Add(Me.chkKoteiSisan)
        Me.pnlHeader.Controls.Add(Me.chkSonota)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo1Ro)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo1Kazeishiire)
        Me.pnlHeader.Controls.Add(Me.txtShiireKojo1I)
        Me.pnlHeader.Controls.Add(Me.lblKazeisiiredaka)
        Me.pnlHeader.Controls.Add(Me.lblRoran)
        Me.pnlHeader.Controls.Add(Me.lblIran)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine88)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine87)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine86)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine80)
        Me.pnlHeader.Controls.Add(Me.lblTokushuJijo)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine64)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine63)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine62)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine60)
        Me.pnlHeader.Controls.Add(Me.lblTorihikisakiAddress1)
        Me.pnlHeader.Controls.Add(Me.lblShutokuNengappi1)
        Me.pnlHeader.Controls.Add(Me.lblSisanShurui1)
        Me.pnlHeader.Controls.Add(Me.lblKoteiSisanShutokuJokyo)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine57)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine56)
        Me.pnlHeader.Controls.Add(Me.lblKanpuSinkokuRiyu)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine52)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine51)
        Me.pnlHeader.Controls.Add(Me.lblSiireKojogaku2)
        Me.pnlHeader.Controls.Add(Me.lblNo13)
        Me.pnlHeader.Controls.Add(Me.lblSiireKojogaku1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine50)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine49)
        Me.pnlHeader.Controls.Add(Me.lblKazeisiiredakaGokei2)
        Me.pnlHeader.Controls.Add(Me.lblNo12)
        Me.pnlHeader.Controls.Add(Me.lblKazeisiiredakaGokei1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine45)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine46)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine47)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine43)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine44)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine39)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine40)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine41)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine36)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine37)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine38)
        Me.pnlHeader.Controls.Add(Me.lblNo11)
        Me.pnlHeader.Controls.Add(Me.lblNo10)
        Me.pnlHeader.Controls.Add(Me.lblNo9)
        Me.pnlHeader.Controls.Add(Me.lblNo8)
        Me.pnlHeader.Controls.Add(Me.lblSyokeiS2)
        Me.pnlHeader.Controls.Add(Me.lblSyokeiS1)
        Me.pnlHeader.Controls.Add(Me.lblShutokugaku3)
        Me.pnlHeader.Controls.Add(Me.lblKoteisisan3)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine35)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine34)
        Me.pnlHeader.Controls.Add(Me.lblHitsuyoKeihi3)
        Me.pnlHeader.Controls.Add(Me.lblSiireKingaku2)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine33)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine32)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine31)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine30)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine29)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine28)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine27)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine26)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine25)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine24)
        Me.pnlHeader.Controls.Add(Me.lblSyokeiF2)
        Me.pnlHeader.Controls.Add(Me.lblSyokeiF1)
        Me.pnlHeader.Controls.Add(Me.lblShutokugaku2)
        Me.pnlHeader.Controls.Add(Me.lblKoteisisan2)
        Me.pnlHeader.Controls.Add(Me.lblNo7)
        Me.pnlHeader.Controls.Add(Me.lblNo6)
        Me.pnlHeader.Controls.Add(Me.lblNo5)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine23)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine22)
        Me.pnlHeader.Controls.Add(Me.lblHitsuyoKeihi2)
        Me.pnlHeader.Controls.Add(Me.lblFudosanShotoku)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine20)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine19)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine18)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine17)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine16)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine15)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine14)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine13)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine12)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine11)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine10)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine9)
        Me.pnlHeader.Controls.Add(Me.lblKazeiSirefakaKeisan)
        Me.pnlHeader.Controls.Add(Me.lblNo4)
        Me.pnlHeader.Controls.Add(Me.lblNo3)
        Me.pnlHeader.Controls.Add(Me.lblNo2)
        Me.pnlHeader.Controls.Add(Me.lblNo1)
        Me.pnlHeader.Controls.Add(Me.lblSyokeiJ2)
        Me.pnlHeader.Controls.Add(Me.lblSyokeiJ1)
        Me.pnlHeader.Controls.Add(Me.lblShutokugaku1)
        Me.pnlHeader.Controls.Add(Me.lblKoteisisan1)
        Me.pnlHeader.Controls.Add(Me.lblSeihinGenka)
        Me.pnlHeader.Controls.Add(Me.lblSiireKingaku1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine5)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine4)
        Me.pnlHeader.Controls.Add(Me.lblHitsuyoKeihi1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine3)
        Me.pnlHeader.Controls.Add(Me.lblJigyoShotoku)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine53)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine54)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine55)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine61)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine81)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine82)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine83)
        Me.pnlHeader.Controls.Add(Me.lblKamoku)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine84)
        Me.pnlHeader.Controls.Add(Me.lblKeiriHoushiki)
        Me.pnlHeader.Location = New System.Drawing.Point(9, 75)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(831, 435)
        Me.pnlHeader.TabIndex = 1
        '
        'txtShutokuNengappi2
        '
        Me.txtShutokuNengappi2.Day = 0
        Me.txtShutokuNengappi2.DefaultValue = New Date(CType(0, Long))
        Me.txtShutokuNengappi2.Era = ""
        Me.txtShutokuNengappi2.EraNumber = 0
        Me.txtShutokuNengappi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtShutokuNengappi2.Location = New System.Drawing.Point(115, 824)
        Me.txtShutokuNengappi2.Month = 0
        Me.txtShutokuNengappi2.Name = "txtShutokuNengappi2"
        Me.txtShutokuNengappi2.Size = New System.Drawing.Size(180, 21)
        Me.txtShutokuNengappi2.TabIndex = 29
        Me.txtShutokuNengappi2.Value = New Date(CType(0, Long))
        Me.txtShutokuNengappi2.Year = 0
        '
        'txtShutokuNengappi3
        '
        Me.txtShutokuNengappi3.Day = 0
        Me.txtShutokuNengappi3.DefaultValue = New Date(CType(0, Long))
        Me.txtShutokuNengappi3.Era = ""
        Me.txtShutokuNengappi3.EraNumber = 0
        Me.txtShutokuNengappi3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtShutokuNengappi3.Location = New System.Drawing.Point(115, 875)
        Me.txtShutokuNengappi3.Month = 0
        Me.txtShutokuNengappi3.Name = "txtShutokuNengappi3"
        Me.txtShutokuNengappi3.Size = New System.Drawing.Size(180, 21)
        Me.txtShutokuNengappi3.TabIndex = 34
        Me.txtShutokuNengappi3.Value = New Date(CType(0, Long))
        Me.txtShutokuNengappi3.Year = 0
        '
        'txtShutokuNengappi4
        '
        Me.txtShutokuNengappi4.Day = 0
        Me.txtShutokuNengappi4.DefaultValue = New Date(CType(0, Long))
        Me.txtShutokuNengappi4.Era = ""
        Me.txtShutokuNengappi4.EraNumber = 0
        Me.txtShutokuNengappi4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtShutokuNengappi4.Location = New System.Drawing.Point(115, 922)
        Me.txtShutokuNengappi4.Month = 0
        Me.txtShutokuNengappi4.Name = "txtShutokuNengappi4"
        Me.txtShutokuNengappi4.Size = New System.Drawing.Size(180, 21)
        Me.txtShutokuNengappi4.TabIndex = 39
        Me.txtShutokuNengappi4.Value = New Date(CType(0, Long))
        Me.txtShutokuNengappi4.Year = 0
        '
        'txtShutokuNengappi1
        '
        Me.txtShutokuNengappi1.Day = 0
        Me.txtShutokuNengappi1.DefaultValue = New Date(CType(0, Long))
        Me.txtShutokuNengappi1.Era = ""
        Me.txtShutokuNengappi1.EraNumber = 0
        Me.txtShutokuNengappi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtShutokuNengappi1.Location = New System.Drawing.Point(115, 776)
        Me.txtShutokuNengappi1.Month = 0
        Me.txtShutokuNengappi1.Name = "txtShutokuNengappi1"
        Me.txtShutokuNengappi1.Size = New System.Drawing.Size(180, 21)
        Me.txtShutokuNengappi1.TabIndex = 24
        Me.txtShutokuNengappi1.Value = New Date(CType(0, Long))
        Me.txtShutokuNengappi1.Year = 0
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.BottomDoubleLine
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(1, 224)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(809, 5)
        Me.JalnorexLine21.TabIndex = 34
        Me.JalnorexLine21.TabStop = False
        '
        'lblICalc
        '
        Me.lblICalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblICalc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblICalc.IsEllipse = True
        Me.lblICalc.Location = New System.Drawing.Point(683, 26)
        Me.lblICalc.Name = "lblICalc"
        Me.lblICalc.Size = New System.Drawing.Size(19, 19)
        Me.lblICalc.TabIndex = 222
        Me.lblICalc.TabStop = False
        Me.lblICalc.Text = "イ"
        Me.lblICalc.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblRoCalc
        '
        Me.lblRoCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRoCalc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRoCalc.IsEllipse = True
        Me.lblRoCalc.Location = New System.Drawing.Point(728, 26)
        Me.lblRoCalc.Name = "lblRoCalc"
        Me.lblRoCalc.Size = New System.Drawing.Size(19, 19)
        Me.lblRoCalc.TabIndex = 223
        Me.lblRoCalc.TabStop = False
        Me.lblRoCalc.Text = "ロ"
        Me.lblRoCalc.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblCalc
        '
        Me.lblCalc.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCalc.Location = New System.Drawing.Point(658, 28)
        Me.lblCalc.Name = "lblCalc"
        Me.lblCalc.Size = New System.Drawing.Size(120, 16)
        Me.lblCalc.TabIndex = 66
        Me.lblCalc.Text = "（　　－　　）"
        '
        'lblRo
        '
        Me.lblRo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRo.IsEllipse = True
        Me.lblRo.Location = New System.Drawing.Point(452, 27)
        Me.lblRo.Name = "lblRo"
        Me.lblRo.Size = New System.Drawing.Size(19, 19)
        Me.lblRo.TabIndex = 222
        Me.lblRo.TabStop = False
        Me.lblRo.Text = "ロ"
        Me.lblRo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblI
        '
        Me.lblI.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblI.IsEllipse = True
        Me.lblI.Location = New System.Drawing.Point(287, 27)
        Me.lblI.Name = "lblI"
        Me.lblI.Size = New System.Drawing.Size(19, 19)
        Me.lblI.TabIndex = 221
        Me.lblI.TabStop = False
        Me.lblI.Text = "イ"
        Me.lblI.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.BottomDoubleLine
        Me.JalnorexLine48.LineWidth = 2
        Me.JalnorexLine48.Location = New System.Drawing.Point(1, 497)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(809, 5)
        Me.JalnorexLine48.TabIndex = 5
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Framework.UI.JalnorexLine.LineTypes.LeftSingleLine
        Me.JalnorexLine85.LineWidth = 2
        Me.JalnorexLine85.Location = New System.Drawing.Point(0, 24)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(2, 558)
        Me.JalnorexLine85.TabIndex = 66
        Me.JalnorexLine85.TabStop = False
        '
        'txtTorihikisakiAddress4
        '
        Me.txtTorihikisakiAddress4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiAddress4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiAddress4.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Open
        Me.txtTorihikisakiAddress4.IsScaleChanging = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
#End Region

End Class
