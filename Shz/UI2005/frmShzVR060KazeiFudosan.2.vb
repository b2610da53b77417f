Imports Infragistics.Win.UltraWinGrid
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Infrastructure
Imports Jalnorex.Ixvorio.Framework.Util.ControlUtil
Imports Jalnorex.Ixvorio.Framework.Util
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.FiscalYear.Service
Imports Jalnorex.Ixvorio.FiscalYear.Service.Gateway

Partial Public Class frmShzVR060KazeiFudosan
  Inherits frmShz8PerTreePageBase

  ''' <summary>
  ''' 画面初期化処理
  ''' </summary>
  ''' <remarks></remarks>
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR060KazeiFudosan))
    Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
    Me.pnlInput2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
    Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.lblInput2Gx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Ex3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.txtFudosanKazei7G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei5G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei14G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei13G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei12G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei11G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei10G = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.JalnorexLine98 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.lblInput2Gx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Gx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine100 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.lblInput2Kamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2keigen8per = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Ax2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Ax1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Cx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Cx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Bx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Fx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Fx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Ex2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Ex1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Dx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Dx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Cx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Bx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.txtFudosanKazei14F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei13F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei12F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei11F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei10F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei7F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei5F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.txtFudosanKazeiName12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
    Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.txtFudosanKazei8B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei6B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.lblFudosanKazei7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.lblKeihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
    Me.txtFudosanKazei14E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei14D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei14B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei14A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei14C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.txtFudosanKazei13E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei13D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei13C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei13B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei13A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei12B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei12C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei12E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei12D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei12A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.txtFudosanKazei11C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei11B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei11A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei10B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei10C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei10A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.txtFudosanKazei9B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei9A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.txtFudosanKazei7C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei8A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei7A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.txtFudosanKazei5B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei5C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei6A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei5A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine84 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine83 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine82 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.txtFudosanKazei15A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.lblFudosanKazei15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.JalnorexLine80 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.lblFudosanKazei15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.lblInput2keigen10per = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput2Bx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.txtFudosanKazei4F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei2F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei3F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei1F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei4D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei4C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei4B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei4A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei3D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei3C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei3B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei3A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.txtFudosanKazei2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanShotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.pnlInput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
    Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine97 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.lblYenG = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.lblInput1Kamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Ax2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Ax1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Cx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Cx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Bx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Bx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Fx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Fx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Fx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Dx2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Ex1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Dx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Dx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Cx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblInput1Bx3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblYenF = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.txtFudosanKazeiName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
    Me.lblFudosanKazei4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblFudosanKazei2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.JalnorexLine90 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine91 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine92 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.lblYenE = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblYenD = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblYenC = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.lblYenB = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.JalnorexLine93 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.lblYenA = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.JalnorexLine94 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine95 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.lblShunyuKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
    Me.lblFudosanKazei1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.JalnorexLine99 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine101 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine102 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.lblInput1Gx1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.JalnorexLine129 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.JalnorexLine126 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
    Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
    Me.pnlInput2.SuspendLayout()
    CType(Me.txtFudosanKazei7G, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei5G, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei14G, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei13G, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei12G, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei11G, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei10G, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei14F, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei13F, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei12F, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei11F, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei10F, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei7F, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei5F, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazeiName12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei8B, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei6B, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei14E, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei14D, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei14B, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei14A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei14C, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei13E, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei13D, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei13C, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei13B, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei13A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei12B, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei12C, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei12E, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei12D, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei12A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei11C, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei11B, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei11A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei10B, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei10C, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei10A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei9B, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei9A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei7C, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei8A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei7A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei5B, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei5C, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei6A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei5A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei15A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei4F, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei2F, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei3F, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei1F, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei2B, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei2C, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei4D, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei4C, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei4B, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei4A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei3D, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei3C, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei3B, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei3A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei1C, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei1B, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei1A, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtFudosanKazei2A, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlInput1.SuspendLayout()
    CType(Me.txtFudosanKazeiName3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlMain.SuspendLayout()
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
    Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
    Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
    Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
    Me.uclFixGuide.Name = "uclFixGuide"
    Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
    Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
    Me.uclFixGuide.TabIndex = 2000
    Me.uclFixGuide.TabStop = False
    '
    'pnlInput2
    '
    Me.pnlInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.pnlInput2.Controls.Add(Me.JalnorexLine30)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine29)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine20)
    Me.pnlInput2.Controls.Add(Me.lblInput2Gx3)
    Me.pnlInput2.Controls.Add(Me.lblInput2Ex3)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine11)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine53)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine59)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine60)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine61)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine62)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine63)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine64)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine16)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine3)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine2)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine4)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine25)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine35)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei7G)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei5G)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei14G)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei13G)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei12G)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei11G)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei10G)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine98)
    Me.pnlInput2.Controls.Add(Me.lblInput2Gx2)
    Me.pnlInput2.Controls.Add(Me.lblInput2Gx1)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine38)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine100)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine44)
    Me.pnlInput2.Controls.Add(Me.lblInput2Kamoku)
    Me.pnlInput2.Controls.Add(Me.lblInput2keigen8per)
    Me.pnlInput2.Controls.Add(Me.lblInput2Ax2)
    Me.pnlInput2.Controls.Add(Me.lblInput2Ax1)
    Me.pnlInput2.Controls.Add(Me.lblInput2Cx2)
    Me.pnlInput2.Controls.Add(Me.lblInput2Cx3)
    Me.pnlInput2.Controls.Add(Me.lblInput2Bx2)
    Me.pnlInput2.Controls.Add(Me.lblInput2Fx2)
    Me.pnlInput2.Controls.Add(Me.lblInput2Fx1)
    Me.pnlInput2.Controls.Add(Me.lblInput2Ex2)
    Me.pnlInput2.Controls.Add(Me.lblInput2Ex1)
    Me.pnlInput2.Controls.Add(Me.lblInput2Dx1)
    Me.pnlInput2.Controls.Add(Me.lblInput2Dx2)
    Me.pnlInput2.Controls.Add(Me.lblInput2Cx1)
    Me.pnlInput2.Controls.Add(Me.lblInput2Bx3)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine43)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei14F)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei13F)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei12F)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei11F)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei10F)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei7F)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei5F)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine39)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine40)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine42)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazeiName12)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine15)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine14)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine13)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine10)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei8B)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei6B)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei7No)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei6No)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine26)
    Me.pnlInput2.Controls.Add(Me.lblKeihi)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei14E)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei14D)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei14B)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei14A)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei14C)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine27)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei13E)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei13D)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei13C)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei13B)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei13A)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei12B)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei12C)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei12E)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei12D)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei12A)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine24)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei11C)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei11B)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei11A)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei10B)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei10C)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei10A)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine21)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine22)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei9B)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei9A)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine23)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei7C)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei8A)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei7A)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine18)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei5B)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei5C)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei6A)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei5A)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine17)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine84)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine83)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine28)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine82)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine31)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine81)
    Me.pnlInput2.Controls.Add(Me.txtFudosanKazei15A)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei15)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine80)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei15No)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei14No)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei13No)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei12No)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei11No)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei10No)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei9No)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei8No)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei5No)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei14)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei13)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei11)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei10)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei9)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei8)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei7)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei6)
    Me.pnlInput2.Controls.Add(Me.lblFudosanKazei5)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine1)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine12)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine8)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine7)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine6)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine5)
    Me.pnlInput2.Controls.Add(Me.JalnorexLine9)
    Me.pnlInput2.Controls.Add(Me.lblInput2keigen10per)
    Me.pnlInput2.Controls.Add(Me.lblInput2Bx1)
    Me.pnlInput2.Location = New System.Drawing.Point(0, 260)
    Me.pnlInput2.Name = "pnlInput2"
    Me.pnlInput2.Size = New System.Drawing.Size(1178, 546)
    Me.pnlInput2.TabIndex = 2
    '
    'JalnorexLine30
    '
    Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RigthSide
    Me.JalnorexLine30.Location = New System.Drawing.Point(746, 93)
    Me.JalnorexLine30.Name = "JalnorexLine30"
    Me.JalnorexLine30.Size = New System.Drawing.Size(143, 286)
    Me.JalnorexLine30.TabIndex = 1194
    Me.JalnorexLine30.TabStop = False
    '
    'JalnorexLine29
    '
    Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RigthSide
    Me.JalnorexLine29.Location = New System.Drawing.Point(603, 93)
    Me.JalnorexLine29.Name = "JalnorexLine29"
    Me.JalnorexLine29.Size = New System.Drawing.Size(142, 286)
    Me.JalnorexLine29.TabIndex = 1194
    Me.JalnorexLine29.TabStop = False
    '
    'JalnorexLine20
    '
    Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderSide
    Me.JalnorexLine20.Location = New System.Drawing.Point(27, 215)
    Me.JalnorexLine20.Name = "JalnorexLine20"
    Me.JalnorexLine20.Size = New System.Drawing.Size(1150, 1)
    Me.JalnorexLine20.TabIndex = 1221
    Me.JalnorexLine20.TabStop = False
    '
    'lblInput2Gx3
    '
    Appearance1.TextHAlignAsString = "Center"
    Appearance1.TextVAlignAsString = "Middle"
    Me.lblInput2Gx3.Appearance = Appearance1
    Me.lblInput2Gx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput2Gx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput2Gx3.Location = New System.Drawing.Point(1034, 74)
    Me.lblInput2Gx3.Name = "lblInput2Gx3"
    Me.lblInput2Gx3.Size = New System.Drawing.Size(137, 16)
    Me.lblInput2Gx3.TabIndex = 2008
    Me.lblInput2Gx3.Text = "Ｇ"
    '
    'lblInput2Ex3
    '
    Appearance2.TextHAlignAsString = "Center"
    Appearance2.TextVAlignAsString = "Middle"
    Me.lblInput2Ex3.Appearance = Appearance2
    Me.lblInput2Ex3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput2Ex3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput2Ex3.Location = New System.Drawing.Point(748, 74)
    Me.lblInput2Ex3.Name = "lblInput2Ex3"
    Me.lblInput2Ex3.Size = New System.Drawing.Size(137, 16)
    Me.lblInput2Ex3.TabIndex = 1297
    Me.lblInput2Ex3.Text = "Ｅ"
    '
    'JalnorexLine11
    '
    Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
    Me.JalnorexLine11.Location = New System.Drawing.Point(316, 1)
    Me.JalnorexLine11.Name = "JalnorexLine11"
    Me.JalnorexLine11.Size = New System.Drawing.Size(1, 545)
    Me.JalnorexLine11.TabIndex = 4
    Me.JalnorexLine11.TabStop = False
    '
    'JalnorexLine53
    '
    Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
    Me.JalnorexLine53.LineWidth = 2
    Me.JalnorexLine53.Location = New System.Drawing.Point(1033, 462)
    Me.JalnorexLine53.Name = "JalnorexLine53"
    Me.JalnorexLine53.Size = New System.Drawing.Size(2, 41)
    Me.JalnorexLine53.TabIndex = 2025
    Me.JalnorexLine53.TabStop = False
    '
    'JalnorexLine59
    '
    Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
    Me.JalnorexLine59.LineWidth = 2
    Me.JalnorexLine59.Location = New System.Drawing.Point(889, 462)
    Me.JalnorexLine59.Name = "JalnorexLine59"
    Me.JalnorexLine59.Size = New System.Drawing.Size(2, 41)
    Me.JalnorexLine59.TabIndex = 2024
    Me.JalnorexLine59.TabStop = False
    '
    'JalnorexLine60
    '
    Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
    Me.JalnorexLine60.LineWidth = 2
    Me.JalnorexLine60.Location = New System.Drawing.Point(745, 462)
    Me.JalnorexLine60.Name = "JalnorexLine60"
    Me.JalnorexLine60.Size = New System.Drawing.Size(2, 41)
    Me.JalnorexLine60.TabIndex = 2023
    Me.JalnorexLine60.TabStop = False
    '
    'JalnorexLine61
    '
    Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
    Me.JalnorexLine61.LineWidth = 2
    Me.JalnorexLine61.Location = New System.Drawing.Point(602, 462)
    Me.JalnorexLine61.Name = "JalnorexLine61"
    Me.JalnorexLine61.Size = New System.Drawing.Size(2, 41)
    Me.JalnorexLine61.TabIndex = 2022
    Me.JalnorexLine61.TabStop = False
    '
    'JalnorexLine62
    '
    Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
    Me.JalnorexLine62.LineWidth = 2
    Me.JalnorexLine62.Location = New System.Drawing.Point(459, 462)
    Me.JalnorexLine62.Name = "JalnorexLine62"
    Me.JalnorexLine62.Size = New System.Drawing.Size(2, 41)
    Me.JalnorexLine62.TabIndex = 2021
    Me.JalnorexLine62.TabStop = False
    '
    'JalnorexLine63
    '
    Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderSide
    Me.JalnorexLine63.LineWidth = 2
    Me.JalnorexLine63.Location = New System.Drawing.Point(460, 462)
    Me.JalnorexLine63.Name = "JalnorexLine63"
    Me.JalnorexLine63.Size = New System.Drawing.Size(716, 2)
    Me.JalnorexLine63.TabIndex = 2020
    Me.JalnorexLine63.TabStop = False
    '
    'JalnorexLine64
    '
    Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderSide
    Me.JalnorexLine64.LineWidth = 2
    Me.JalnorexLine64.Location = New System.Drawing.Point(460, 500)
    Me.JalnorexLine64.Name = "JalnorexLine64"
    Me.JalnorexLine64.Size = New System.Drawing.Size(716, 2)
    Me.JalnorexLine64.TabIndex = 2019
    Me.JalnorexLine64.TabStop = False
    '
    'JalnorexLine16
    '
    Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RigthSide
    Me.JalnorexLine16.Location = New System.Drawing.Point(1034, 504)
    Me.JalnorexLine16.Name = "JalnorexLine16"
    Me.JalnorexLine16.Size = New System.Drawing.Size(142, 40)
    Me.JalnorexLine16.TabIndex = 2018
    Me.JalnorexLine16.TabStop = False
    '
    'JalnorexLine3
    '
    Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RigthSide
    Me.JalnorexLine3.Location = New System.Drawing.Point(1034, 216)
    Me.JalnorexLine3.Name = "JalnorexLine3"
    Me.JalnorexLine3.Size = New System.Drawing.Size(142, 81)
    Me.JalnorexLine3.TabIndex = 2017
    Me.JalnorexLine3.TabStop = False
    '
    'JalnorexLine2
    '
    Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RigthSide
    Me.JalnorexLine2.Location = New System.Drawing.Point(1034, 134)
    Me.JalnorexLine2.Name = "JalnorexLine2"
    Me.JalnorexLine2.Size = New System.Drawing.Size(142, 40)
    Me.JalnorexLine2.TabIndex = 2016
    Me.JalnorexLine2.TabStop = False
    '
    'JalnorexLine4
    '
    Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderSide
    Me.JalnorexLine4.Location = New System.Drawing.Point(27, 91)
    Me.JalnorexLine4.Name = "JalnorexLine4"
    Me.JalnorexLine4.Size = New System.Drawing.Size(1006, 1)
    Me.JalnorexLine4.TabIndex = 932
    Me.JalnorexLine4.TabStop = False
    '
    'JalnorexLine25
    '
    Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.UnderSide
    Me.JalnorexLine25.Location = New System.Drawing.Point(27, 379)
    Me.JalnorexLine25.Name = "JalnorexLine25"
    Me.JalnorexLine25.Size = New System.Drawing.Size(1150, 1)
    Me.JalnorexLine25.TabIndex = 1242
    Me.JalnorexLine25.TabStop = False
    '
    'JalnorexLine35
    '
    Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RigthSide
    Me.JalnorexLine35.Location = New System.Drawing.Point(460, 215)
    Me.JalnorexLine35.Name = "JalnorexLine35"
    Me.JalnorexLine35.Size = New System.Drawing.Size(142, 82)
    Me.JalnorexLine35.TabIndex = 1194
    Me.JalnorexLine35.TabStop = False
    InitializeComponentPart2()

    InitializeComponentPart3()

    InitializeComponentPart4()

    InitializeComponentPart5()

    InitializeComponentPart6()

    InitializeComponentPart7()

    InitializeComponentPart8()

    InitializeComponentPart9()

  End Sub


End Class
