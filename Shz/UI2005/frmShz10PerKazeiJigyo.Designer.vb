Imports Jalnorex.Ixvorio.Framework.Constants
Imports Jalnorex.Ixvorio.Framework.Log.Debug
Imports Jalnorex.Ixvorio.Framework.Log.Operation
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Utilities
Imports Jalnorex.Ixvorio.Framework.Utilities.CDConv
Imports Jalnorex.Ixvorio.Framework.Utilities.DataUtil
Imports Jalnorex.Ixvorio.Framework.Utilities.GridUtil
Imports Jalnorex.Ixvorio.Framework.Utilities.StringUtil
Imports Jalnorex.Ixvorio.Framework.Utilities.TreeUtil
Imports Jalnorex.Ixvorio.Framework.UI.Report.Engine
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.UI2005.shz10perkazeijigyo.ServiceReference
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Partial Public Class frmShz10PerKazeiJigyo
     Inherits frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

     'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
     'Windows フォーム デザイナを使用して変更できます。  
     'コード エディタを使って変更しないでください。
     <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
         Dim Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
         Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
         Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
         Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
         Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
         Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
         Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
         Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
         Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
         '
         'pnlMain
         '
         Me.pnlMain.Controls.Add(Me.txtJigyoKazeiName29)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei28E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei28D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei28C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei28B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei28A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei28x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei28x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazeiName28)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei27E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei27D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei27C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei27B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei27A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei27x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei27x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazeiName27)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei26E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei26D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei26C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei26B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei26A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei26x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei26x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazeiName26)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei25E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei25D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei25C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei25B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei25A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei25x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei25x1)
         Me.pnlMain.Controls.Add(Me.JalnorexLine79)
         Me.pnlMain.Controls.Add(Me.JalnorexLine78)
         Me.pnlMain.Controls.Add(Me.JalnorexLine77)
         Me.pnlMain.Controls.Add(Me.JalnorexLine76)
         Me.pnlMain.Controls.Add(Me.JalnorexLine75)
         Me.pnlMain.Controls.Add(Me.JalnorexLine74)
         Me.pnlMain.Controls.Add(Me.JalnorexLine73)
         Me.pnlMain.Controls.Add(Me.JalnorexLine72)
         Me.pnlMain.Controls.Add(Me.JalnorexLine71)
         Me.pnlMain.Controls.Add(Me.JalnorexLine70)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei24B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei24A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei24x3)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei24x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei24x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei23E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei23D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei23C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei23B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei23A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei23x3)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei23x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei23x1)
         Me.pnlMain.Controls.Add(Me.JalnorexLine69)
         Me.pnlMain.Controls.Add(Me.JalnorexLine68)
         Me.pnlMain.Controls.Add(Me.JalnorexLine67)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei22B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei22A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei22x3)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei22x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei22x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei21E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei21D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei21C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei21B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei21A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei21x3)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei21x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei21x1)
         Me.pnlMain.Controls.Add(Me.JalnorexLine66)
         Me.pnlMain.Controls.Add(Me.JalnorexLine65)
         Me.pnlMain.Controls.Add(Me.JalnorexLine64)
         Me.pnlMain.Controls.Add(Me.JalnorexLine63)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei20E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei20D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei20C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei20B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei20A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei20x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei20x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei19E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei19D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei19C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei19B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei19A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei19x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei19x1)
         Me.pnlMain.Controls.Add(Me.JalnorexLine62)
         Me.pnlMain.Controls.Add(Me.JalnorexLine61)
         Me.pnlMain.Controls.Add(Me.JalnorexLine60)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei18B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei18A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei18x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei18x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei17E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei17D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei17C)
         Me.pnlMain.Controls.Add(Me.JalnorexLine59)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei17A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei17x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei17x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei16E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei16D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei16C)
         Me.pnlMain.Controls.Add(Me.JalnorexLine58)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei16A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei16x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei16x1)
         Me.pnlMain.Controls.Add(Me.JalnorexLine57)
         Me.pnlMain.Controls.Add(Me.JalnorexLine56)
         Me.pnlMain.Controls.Add(Me.JalnorexLine55)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei15B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei15A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei15x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei15x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei14E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei14D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei14C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei14B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei14A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei14x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei14x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei13E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei13D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei13C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei13B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei13A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei13x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei13x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei12E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei12D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei12C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei12B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei12A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei12x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei12x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei11E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei11D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei11C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei11B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei11A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei11x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei11x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei10E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei10D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei10C)
         Me.pnlMain.Controls.Add(Me.JalnorexLine54)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei10A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei10x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei10x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei9E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei9D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei9C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei9B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei9A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei9x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei9x1)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei8E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei8D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei8C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei8B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei8A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei8x2)
         Me.pnlMain.Controls.Add(Me.JalnorexLine53)
         Me.pnlMain.Controls.Add(Me.JalnorexLine52)
         Me.pnlMain.Controls.Add(Me.JalnorexLine51)
         Me.pnlMain.Controls.Add(Me.JalnorexLine50)
         Me.pnlMain.Controls.Add(Me.JalnorexLine49)
         Me.pnlMain.Controls.Add(Me.JalnorexLine48)
         Me.pnlMain.Controls.Add(Me.JalnorexLine47)
         Me.pnlMain.Controls.Add(Me.JalnorexLine46)
         Me.pnlMain.Controls.Add(Me.JalnorexLine45)
         Me.pnlMain.Controls.Add(Me.JalnorexLine44)
         Me.pnlMain.Controls.Add(Me.JalnorexLine43)
         Me.pnlMain.Controls.Add(Me.JalnorexLine42)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei8x1)
         Me.pnlMain.Controls.Add(Me.JalnorexLine41)
         Me.pnlMain.Controls.Add(Me.JalnorexLine40)
         Me.pnlMain.Controls.Add(Me.JalnorexLine39)
         Me.pnlMain.Controls.Add(Me.JalnorexLine38)
         Me.pnlMain.Controls.Add(Me.JalnorexLine37)
         Me.pnlMain.Controls.Add(Me.JalnorexLine36)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei7A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei7x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei7x1)
         Me.pnlMain.Controls.Add(Me.JalnorexLine35)
         Me.pnlMain.Controls.Add(Me.JalnorexLine34)
         Me.pnlMain.Controls.Add(Me.JalnorexLine33)
         Me.pnlMain.Controls.Add(Me.JalnorexLine32)
         Me.pnlMain.Controls.Add(Me.JalnorexLine31)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei6A)
         Me.pnlMain.Controls.Add(Me.JalnorexLine30)
         Me.pnlMain.Controls.Add(Me.JalnorexLine29)
         Me.pnlMain.Controls.Add(Me.JalnorexLine28)
         Me.pnlMain.Controls.Add(Me.JalnorexLine27)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei5A)
         Me.pnlMain.Controls.Add(Me.JalnorexLine26)
         Me.pnlMain.Controls.Add(Me.JalnorexLine25)
         Me.pnlMain.Controls.Add(Me.JalnorexLine24)
         Me.pnlMain.Controls.Add(Me.JalnorexLine23)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei4A)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei3E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei3D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei3C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei3B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei3A)
         Me.pnlMain.Controls.Add(Me.JalnorexLine22)
         Me.pnlMain.Controls.Add(Me.JalnorexLine21)
         Me.pnlMain.Controls.Add(Me.JalnorexLine20)
         Me.pnlMain.Controls.Add(Me.JalnorexLine19)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei1E)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei1D)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei1C)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei1B)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei1A)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazei2A)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei6x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei5x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei4x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei3x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei2x2)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei6x1)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei5x1)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei4x1)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei3x1)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei2x1)
         Me.pnlMain.Controls.Add(Me.JalnorexLine18)
         Me.pnlMain.Controls.Add(Me.JalnorexLine17)
         Me.pnlMain.Controls.Add(Me.JalnorexLine4)
         Me.pnlMain.Controls.Add(Me.JalnorexLine3)
         Me.pnlMain.Controls.Add(Me.JalnorexLine2)
         Me.pnlMain.Controls.Add(Me.lblEx3)
         Me.pnlMain.Controls.Add(Me.lblEx1)
         Me.pnlMain.Controls.Add(Me.lblDx1)
         Me.pnlMain.Controls.Add(Me.lblDx3)
         Me.pnlMain.Controls.Add(Me.lblCx1)
         Me.pnlMain.Controls.Add(Me.lblBx4)
         Me.pnlMain.Controls.Add(Me.lblYen5)
         Me.pnlMain.Controls.Add(Me.lblYen4)
         Me.pnlMain.Controls.Add(Me.lblYen3)
         Me.pnlMain.Controls.Add(Me.lblYen2)
         Me.pnlMain.Controls.Add(Me.JalnorexLine1)
         Me.pnlMain.Controls.Add(Me.lblYen1)
         Me.pnlMain.Controls.Add(Me.JalnorexLine16)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei1x2)
         Me.pnlMain.Controls.Add(Me.JalnorexLine15)
         Me.pnlMain.Controls.Add(Me.JalnorexLine14)
         Me.pnlMain.Controls.Add(Me.JalnorexLine13)
         Me.pnlMain.Controls.Add(Me.txtJigyoKazeiName25)
         Me.pnlMain.Controls.Add(Me.JalnorexLine12)
         Me.pnlMain.Controls.Add(Me.lblUriageGenka)
         Me.pnlMain.Controls.Add(Me.JalnorexLine11)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei1x3)
         Me.pnlMain.Controls.Add(Me.JalnorexLine8)
         Me.pnlMain.Controls.Add(Me.JalnorexLine7)
         Me.pnlMain.Controls.Add(Me.JalnorexLine6)
         Me.pnlMain.Controls.Add(Me.lblJigyoKazei1x1)
         Me.pnlMain.Controls.Add(Me.JalnorexLine9)
         Me.pnlMain.Controls.Add(Me.JalnorexLine10)
         Me.pnlMain.Controls.Add(Me.JalnorexLine85)
         Me.pnlMain.Location = New System.Drawing.Point(4, 64)
         Me.pnlMain.Name = "pnlMain"
         Me.pnlMain.Size = New System.Drawing.Size(842, 442)
         Me.pnlMain.TabIndex = 67
         '
         'lblJigyoKazei34x5
         '
         Me.lblJigyoKazei34x5.BackColor = System.Drawing.SystemColors.Control
         Me.lblJigyoKazei34x5.ForeColor = System.Drawing.SystemColors.WindowText
         Me.lblJigyoKazei34x5.IsEllipse = True
         Me.lblJigyoKazei34x5.Location = New System.Drawing.Point(89, 1461)
         Me.lblJigyoKazei34x5.Name = "lblJigyoKazei34x5"
         Me.lblJigyoKazei34x5.Size = New System.Drawing.Size(18, 18)
         Me.lblJigyoKazei34x5.TabIndex = 1250
         Me.lblJigyoKazei34x5.TabStop = False
         Me.lblJigyoKazei34x5.TextAlign = System.Drawing.ContentAlignment.TopLeft
         '
         'lblJigyoKazei34x4
         '
         Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
         Appearance.TextVAlignAsString = "Middle"
         Me.lblJigyoKazei34x4.Appearance = Appearance
         Me.lblJigyoKazei34x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
         Me.lblJigyoKazei34x4.Location = New System.Drawing.Point(91, 1463)
         Me.lblJigyoKazei34x4.Name = "lblJigyoKazei34x4"
         Me.lblJigyoKazei34x4.Size = New System.Drawing.Size(18, 18)
         Me.lblJigyoKazei34x4.TabIndex = 1258
         Me.lblJigyoKazei34x4.Text = "32"
         '
         'lblJigyoKazei34x3
         '
         Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
         Appearance8.TextHAlignAsString = "Center"
         Appearance8.TextVAlignAsString = "Middle"
         Me.lblJigyoKazei34x3.Appearance = Appearance8
         Me.lblJigyoKazei34x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
         Me.lblJigyoKazei34x3.Location = New System.Drawing.Point(66, 1464)
         Me.lblJigyoKazei34x3.Name = "lblJigyoKazei34x3"
         Me.lblJigyoKazei34x3.Size = New System.Drawing.Size(16, 15)
         Me.lblJigyoKazei34x3.TabIndex = 1257
         Me.lblJigyoKazei34x3.Text = "＋"
         '
         'JalnorexLine99
         '
         Me.JalnorexLine99.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
         Me.JalnorexLine99.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBottom
         Me.JalnorexLine99.Location = New System.Drawing.Point(318, 1450)
         Me.JalnorexLine99.Name = "JalnorexLine99"
         Me.JalnorexLine99.Size = New System.Drawing.Size(141, 40)
         Me.JalnorexLine99.TabIndex = 1256
         Me.JalnorexLine99.TabStop = False
         '
         'lbl1001
         '
         Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
         Appearance13.TextHAlignAsString = "Center"
         Appearance13.TextVAlignAsString = "Bottom"
         Me.lbl1001.Appearance = Appearance13
         Me.lbl1001.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
         Me.lbl1001.JustifyFull = True
         Me.lbl1001.JustifyPaddingLeft = 100
         Me.lbl1001.JustifyPaddingRight = 100
         Me.lbl1001.Location = New System.Drawing.Point(746, 11)
         Me.lbl1001.Name = "lbl1001"
         Me.lbl1001.Size = New System.Drawing.Size(285, 18)
         Me.lbl1001.TabIndex = 1255
         Me.lbl1001.Text = "R1.10.1以後"
         '
         'lbl0930
         '
         Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
         Appearance28.TextHAlignAsString = "Center"
         Appearance28.TextVAlignAsString = "Bottom"
         Me.lbl0930.Appearance = Appearance28
         Me.lbl0930.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
         Me.lbl0930.JustifyFull = True
         Me.lbl0930.JustifyPaddingLeft = 30
         Me.lbl0930.JustifyPaddingRight = 30
         Me.lbl0930.Location = New System.Drawing.Point(604, 11)
         Me.lbl0930.Name = "lbl0930"
         Me.lbl0930.Size = New System.Drawing.Size(141, 18)
         Me.lbl0930.TabIndex = 1254
         Me.lbl0930.Text = "R1.9.30以前"
         '
         'JalnorexLine100
         '
         Me.JalnorexLine100.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
         Me.JalnorexLine100.Location = New System.Drawing.Point(603, 9)
         Me.JalnorexLine100.Name = "JalnorexLine100"
         Me.JalnorexLine100.Size = New System.Drawing.Size(429, 1)
         Me.JalnorexLine100.TabIndex = 1253
         Me.JalnorexLine100.TabStop = False
         '
         'JalnorexLine98
         '
         Me.JalnorexLine98.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
         Me.JalnorexLine98.Location = New System.Drawing.Point(604, 32)
         Me.JalnorexLine98.Name = "JalnorexLine98"
         Me.JalnorexLine98.Size = New System.Drawing.Size(428, 1)
         Me.JalnorexLine98.TabIndex = 1251
         Me.JalnorexLine98.TabStop = False
         '
         'lblJigyoKazei34x2
         '
         Me.lblJigyoKazei34x2.BackColor = System.Drawing.SystemColors.Control
         Me.lblJigyoKazei34x2.ForeColor = System.Drawing.SystemColors.WindowText
         Me.lblJigyoKazei34x2.IsEllipse = True
         Me.lblJigyoKazei34x2.Location = New System.Drawing.Point(39, 1461)
         Me.lblJigyoKazei34x2.Name = "lblJigyoKazei34x2"
         Me.lblJigyoKazei34x2.Size = New System.Drawing.Size(18, 18)
         Me.lblJigyoKazei34x2.TabIndex = 1249
         Me.lblJigyoKazei34x2.TabStop = False
         Me.lblJigyoKazei34x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
         '
         'lblJigyoKazei34x7
         '
         Me.lblJigyoKazei34x7.BackColor = System.Drawing.SystemColors.Control
         Me.lblJigyoKazei34x7.ForeColor = System.Drawing.SystemColors.WindowText
         Me.lblJigyoKazei34x7.IsEllipse = True
         Me.lblJigyoKazei34x7.Location = New System.Drawing.Point(156, 1463)
         Me.lblJigyoKazei34x7.Name = "lblJigyoKazei34x7"
         Me.lblJigyoKazei34x7.Size = New System.Drawing.Size(13, 13)
         Me.lblJigyoKazei34x7.TabIndex = 1247
         Me.lblJigyoKazei34x7.TabStop = False
         Me.lblJigyoKazei34x7.TextAlign = System.Drawing.ContentAlignment.TopLeft
         '
         'lblJigyoKazei34x6
         '
         Appearance9.TextHAlignAsString = "Center"
         Appearance9.TextVAlignAsString = "Middle"
         Me.lblJigyoKazei34x6.Appearance = Appearance9
         Me.lblJigyoKazei34x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
         Me.lblJigyoKazei34x6.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
         Me.lblJigyoKazei34x6.Location = New System.Drawing.Point(152, 1449)
         Me.lblJigyoKazei34x6.Name = "lblJigyoKazei34x6"
         Me.lblJigyoKazei34x6.Size = New System.Drawing.Size(21, 40)
         Me.lblJigyoKazei34x6.TabIndex = 1248
         Me.lblJigyoKazei34x6.Text = "34"
         '
         'lblJigyoKazei34x1
         '
         Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
         Appearance10.TextVAlignAsString = "Middle"
         Me.lblJigyoKazei34x1.Appearance = Appearance10
         Me.lblJigyoKazei34x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
         Me.lblJigyoKazei34x1.Location = New System.Drawing.Point(40, 1455)
         Me.lblJigyoKazei34x1.Name = "lblJigyoKazei34x1"
         Me.lblJigyoKazei34x1.Size = New System.Drawing.Size(17, 33)
         Me.lblJigyoKazei34x1.TabIndex = 1246
         Me.lblJigyoKazei34x1.Text = "３"
         '
         'JalnorexLine80
         '
         Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
         Me.JalnorexLine80.Location = New System.Drawing.Point(2, 1407)
         Me.JalnorexLine80.Name = "JalnorexLine80"
         Me.JalnorexLine80.Size = New System.Drawing.Size(1032, 1)
         Me.JalnorexLine80.TabIndex = 1245
         Me.JalnorexLine80.TabStop = False
         '
         'lblAx2
         '
         Appearance21.TextHAlignAsString = "Center"
         Appearance21.TextVAlignAsString = "Bottom"
         Me.lblAx2.Appearance = Appearance21
         Me.lblAx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
         Me.lblAx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
         Me.lblAx2.Location = New System.Drawing.Point(174, 74)
         Me.lblAx2.Name = "lblAx2"
         Me.lblAx2.Size = New System.Drawing.Size(142, 16)
         Me.lblAx2.TabIndex = 917
         Me.lblAx2.Text = "Ａ"
         '
         'lblAx1
         '
         Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
         Appearance11.TextHAlignAsString = "Center"
         Appearance11.TextVAlignAsString = "Middle"
         Me.lblAx1.Appearance = Appearance11
         Me.lblAx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
         Me.lblAx1.JustifyFull = True
         Me.lblAx1.JustifyPaddingLeft = 20
         Me.lblAx1.JustifyPaddingRight = 20
         Me.lblAx1.Location = New System.Drawing.Point(174, 36)
         Me.lblAx1.Name = "lblAx1"
         Me.lblAx1.Size = New System.Drawing.Size(142, 19)
         Me.lblAx1.TabIndex = 916
         Me.lblAx1.Text = "決算額"
         '
         'lblKamoku
         '
         Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
         Appearance12.TextHAlignAsString = "Center"
         Appearance12.TextVAlignAsString = "Middle"
         Me.lblKamoku.Appearance = Appearance12
         Me.lblKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
         Me.lblKamoku.JustifyFull = True
         Me.lblKamoku.JustifyPaddingLeft = 30
         Me.lblKamoku.JustifyPaddingRight = 30
         Me.lblKamoku.Location = New System.Drawing.Point(2, 26)
         Me.lblKamoku.Name = "lblKamoku"
         Me.lblKamoku.Size = New System.Drawing.Size(171, 42)
         Me.lblKamoku.TabIndex = 901
         Me.lblKamoku.Text = "科目"
         '
         'JalnorexLine97
         '
         Me.JalnorexLine97.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
         Me.JalnorexLine97.Location = New System.Drawing.Point(2, 1448)
         Me.JalnorexLine97.Name = "JalnorexLine97"
         Me.JalnorexLine97.Size = New System.Drawing.Size(1032, 1)
         Me.JalnorexLine97.TabIndex = 1244
         Me.JalnorexLine97.TabStop = False
         '
         'txtJigyoKazei34F
         '
         Me.txtJigyoKazei34F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
         Me.txtJigyoKazei34F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
         Me.txtJigyoKazei34F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
         Me.txtJigyoKazei34F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
         Me.txtJigyoKazei34F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
         Me.txtJigyoKazei34F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
         Me.txtJigyoKazei34F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
         Me.txtJigyoKazei34F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
         Me.txtJigyoKazei34F.Location = New System.Drawing.Point(891, 1457)
         Me.txtJigyoKazei34F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
         Me.txtJigyoKazei34F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
         Me.txtJigyoKazei34F.Name = "txtJigyoKazei34F"
         Me.txtJigyoKazei34F.ReadOnly = True
         Me.txtJigyoKazei34F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
         Me.txtJigyoKazei34F.Size = New System.Drawing.Size(138, 24)
         Me.txtJigyoKazei34F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
         Me.txtJigyoKazei34F.TabIndex = 159
         Me.txtJigyoKazei34F.TabStop = False
         Me.txtJigyoKazei34F.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
         Me.txtJigyoKazei34F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
         Me.txtJigyoKazei34F.Value = Nothing
         '
         'txtJigyoKazei34E
         '
         Me.txtJigyoKazei34E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
         Me.txtJigyoKazei34E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
         Me.txtJigyoKazei34E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
         Me.txtJigyoKazei34E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
         Me.txtJigyoKazei34E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
         Me.txtJigyoKazei34E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
         Me.txtJigyoKazei34E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
         Me.txtJigyoKazei34E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
         Me.txtJigyoKazei34E.Location = New System.Drawing.Point(748, 1457)
         Me.txtJigyoKazei34E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
         Me.txtJigyoKazei34E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
         Me.txtJigyoKazei34E.Name = "txtJigyoKazei34E"
         Me.txtJigyoKazei34E.ReadOnly = True
         Me.txtJigyoKazei34E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
         Me.txtJigyoKazei34E.Size = New System.Drawing.Size(138, 24)
         Me.txtJigyoKazei34E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
         Me.txtJigyoKazei34E.TabIndex = 158
         Me.txtJigyoKazei34E.TabStop = False
         Me.txtJigyoKazei34E.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
         Me.txtJigyoKazei34E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
         Me.txtJigyoKazei34E.Value = Nothing
         '
         'txtJigyoKazei34D
         '
         Me.txtJigyoKazei34D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
         Me.txtJigyoKazei34D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
         Me.txtJigyoKazei34D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
     End Sub

#End Region

End Class
