Option Explicit On
Option Strict On

Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.ServiceGateway2005.UpperComnService2005

Partial Public Class frmShz8PerFuhyo22
    Inherits frmShz8PerTreePageBase

  '******************************************************************************
  '　　機能：デザイナで画面上に配置されているコントロール定義部
  '　　引数：なし
  '　　戻値：なし
  '******************************************************************************
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart2()
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.TabIndex = 926
        Me.JalnorexLine1.TabStop = False
        '
        'lblFhyo22Kingaku41
        '
        appearance64.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku41.Appearance = appearance64
        Me.lblFhyo22Kingaku41.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku41.JustifyFull = True
        Me.lblFhyo22Kingaku41.JustifyPaddingLeft = 10
        Me.lblFhyo22Kingaku41.JustifyPaddingRight = 10
        Me.lblFhyo22Kingaku41.Location = New System.Drawing.Point(35, 166)
        Me.lblFhyo22Kingaku41.Name = "lblFhyo22Kingaku41"
        Me.lblFhyo22Kingaku41.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo22Kingaku41.TabIndex = 584
        Me.lblFhyo22Kingaku41.Text = "課税資産の譲渡等の対価の額（①＋②＋③）"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine61.Location = New System.Drawing.Point(64, 165)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(303, 1)
        Me.JalnorexLine61.TabIndex = 925
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(34, 206)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine59.TabIndex = 923
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(34, 370)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 165)
        Me.JalnorexLine58.TabIndex = 922
        Me.JalnorexLine58.TabStop = False
        '
        'lblFhyo22Kingaku42
        '
        appearance44.TextHAlignAsString = "Center"
        appearance44.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku42.Appearance = appearance44
        Me.lblFhyo22Kingaku42.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku42.Location = New System.Drawing.Point(348, 166)
        Me.lblFhyo22Kingaku42.Name = "lblFhyo22Kingaku42"
        Me.lblFhyo22Kingaku42.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku42.TabIndex = 60
        Me.lblFhyo22Kingaku42.Text = "④"
        '
        'lblFhyo22Kingaku52
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku52.Appearance = appearance15
        Me.lblFhyo22Kingaku52.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku52.Location = New System.Drawing.Point(348, 207)
        Me.lblFhyo22Kingaku52.Name = "lblFhyo22Kingaku52"
        Me.lblFhyo22Kingaku52.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku52.TabIndex = 62
        Me.lblFhyo22Kingaku52.Text = "⑤"
        '
        'lblFhyo22Kingaku51
        '
        appearance16.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku51.Appearance = appearance16
        Me.lblFhyo22Kingaku51.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku51.JustifyFull = True
        Me.lblFhyo22Kingaku51.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku51.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku51.Location = New System.Drawing.Point(65, 207)
        Me.lblFhyo22Kingaku51.Name = "lblFhyo22Kingaku51"
        Me.lblFhyo22Kingaku51.Size = New System.Drawing.Size(282, 40)
        Me.lblFhyo22Kingaku51.TabIndex = 53
        Me.lblFhyo22Kingaku51.Text = "課税資産の譲渡等の対価の額（④の金額）"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(34, 206)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(332, 1)
        Me.JalnorexLine2.TabIndex = 921
        Me.JalnorexLine2.TabStop = False
        '
        'lblFhyo22Kingaku62
        '
        appearance65.TextHAlignAsString = "Center"
        appearance65.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku62.Appearance = appearance65
        Me.lblFhyo22Kingaku62.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku62.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku62.Location = New System.Drawing.Point(348, 248)
        Me.lblFhyo22Kingaku62.Name = "lblFhyo22Kingaku62"
        Me.lblFhyo22Kingaku62.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku62.TabIndex = 64
        Me.lblFhyo22Kingaku62.Text = "⑥"
        '
        'lblFhyo22Kingaku61
        '
        appearance66.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku61.Appearance = appearance66
        Me.lblFhyo22Kingaku61.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku61.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku61.JustifyFull = True
        Me.lblFhyo22Kingaku61.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku61.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku61.Location = New System.Drawing.Point(65, 248)
        Me.lblFhyo22Kingaku61.Name = "lblFhyo22Kingaku61"
        Me.lblFhyo22Kingaku61.Size = New System.Drawing.Size(282, 40)
        Me.lblFhyo22Kingaku61.TabIndex = 54
        Me.lblFhyo22Kingaku61.Text = "非課税売上額"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(64, 247)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(303, 1)
        Me.JalnorexLine57.TabIndex = 920
        Me.JalnorexLine57.TabStop = False
        '
        'lblFhyo22Kingaku72
        '
        appearance35.TextHAlignAsString = "Center"
        appearance35.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku72.Appearance = appearance35
        Me.lblFhyo22Kingaku72.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku72.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku72.Location = New System.Drawing.Point(348, 289)
        Me.lblFhyo22Kingaku72.Name = "lblFhyo22Kingaku72"
        Me.lblFhyo22Kingaku72.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku72.TabIndex = 66
        Me.lblFhyo22Kingaku72.Text = "⑦"
        '
        'lblFhyo22Kingaku71
        '
        appearance36.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku71.Appearance = appearance36
        Me.lblFhyo22Kingaku71.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku71.JustifyFull = True
        Me.lblFhyo22Kingaku71.JustifyPaddingLeft = 10
        Me.lblFhyo22Kingaku71.JustifyPaddingRight = 10
        Me.lblFhyo22Kingaku71.Location = New System.Drawing.Point(35, 289)
        Me.lblFhyo22Kingaku71.Name = "lblFhyo22Kingaku71"
        Me.lblFhyo22Kingaku71.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo22Kingaku71.TabIndex = 582
        Me.lblFhyo22Kingaku71.Text = "資産の譲渡等の対価の額（⑤＋⑥）"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(64, 288)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(303, 1)
        Me.JalnorexLine3.TabIndex = 919
        Me.JalnorexLine3.TabStop = False
        '
        'lblKazeiUriageRate2
        '
        appearance62.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate2.Appearance = appearance62
        Me.lblKazeiUriageRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate2.JustifyFull = True
        Me.lblKazeiUriageRate2.JustifyPaddingLeft = 1
        Me.lblKazeiUriageRate2.JustifyPaddingRight = 1
        Me.lblKazeiUriageRate2.Location = New System.Drawing.Point(208, 330)
        Me.lblKazeiUriageRate2.Name = "lblKazeiUriageRate2"
        Me.lblKazeiUriageRate2.Size = New System.Drawing.Size(138, 40)
        Me.lblKazeiUriageRate2.TabIndex = 583
        Me.lblKazeiUriageRate2.Text = "（④／⑦）"
        '
        'lblKazeiUriageRate1
        '
        appearance63.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate1.Appearance = appearance63
        Me.lblKazeiUriageRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate1.JustifyFull = True
        Me.lblKazeiUriageRate1.JustifyPaddingLeft = 20
        Me.lblKazeiUriageRate1.JustifyPaddingRight = 10
        Me.lblKazeiUriageRate1.Location = New System.Drawing.Point(2, 330)
        Me.lblKazeiUriageRate1.Name = "lblKazeiUriageRate1"
        Me.lblKazeiUriageRate1.Size = New System.Drawing.Size(206, 40)
        Me.lblKazeiUriageRate1.TabIndex = 581
        Me.lblKazeiUriageRate1.Text = "課税売上割合"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(34, 329)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine55.TabIndex = 917
        Me.JalnorexLine55.TabStop = False
        '
        'lblFhyo22Kingaku82
        '
        appearance30.TextHAlignAsString = "Center"
        appearance30.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku82.Appearance = appearance30
        Me.lblFhyo22Kingaku82.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku82.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku82.Location = New System.Drawing.Point(348, 371)
        Me.lblFhyo22Kingaku82.Name = "lblFhyo22Kingaku82"
        Me.lblFhyo22Kingaku82.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku82.TabIndex = 75
        Me.lblFhyo22Kingaku82.Text = "⑧"
        '
        'lblFhyo22Kingaku81
        '
        appearance31.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku81.Appearance = appearance31
        Me.lblFhyo22Kingaku81.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku81.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku81.JustifyFull = True
        Me.lblFhyo22Kingaku81.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku81.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku81.Location = New System.Drawing.Point(35, 371)
        Me.lblFhyo22Kingaku81.Name = "lblFhyo22Kingaku81"
        Me.lblFhyo22Kingaku81.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo22Kingaku81.TabIndex = 70
        Me.lblFhyo22Kingaku81.Text = "課税仕入れに係る支払対価の額（税込み）"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 370)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine12.TabIndex = 916
        Me.JalnorexLine12.TabStop = False
        '
        'lblFhyo22Kingaku92
        '
        appearance40.TextHAlignAsString = "Center"
        appearance40.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku92.Appearance = appearance40
        Me.lblFhyo22Kingaku92.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku92.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku92.Location = New System.Drawing.Point(348, 412)
        Me.lblFhyo22Kingaku92.Name = "lblFhyo22Kingaku92"
        Me.lblFhyo22Kingaku92.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku92.TabIndex = 77
        Me.lblFhyo22Kingaku92.Text = "⑨"
        '
        'lblFhyo22Kingaku91
        '
        appearance45.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku91.Appearance = appearance45
        Me.lblFhyo22Kingaku91.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku91.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku91.JustifyFull = True
        Me.lblFhyo22Kingaku91.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku91.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku91.Location = New System.Drawing.Point(35, 412)
        Me.lblFhyo22Kingaku91.Name = "lblFhyo22Kingaku91"
        Me.lblFhyo22Kingaku91.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo22Kingaku91.TabIndex = 71
        Me.lblFhyo22Kingaku91.Text = "課税仕入れに係る消費税額"
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(34, 411)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine54.TabIndex = 915
        Me.JalnorexLine54.TabStop = False
        '
        'lblFhyo22Kingaku102
        '
        appearance33.TextHAlignAsString = "Center"
        appearance33.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku102.Appearance = appearance33
        Me.lblFhyo22Kingaku102.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku102.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku102.Location = New System.Drawing.Point(348, 453)
        Me.lblFhyo22Kingaku102.Name = "lblFhyo22Kingaku102"
        Me.lblFhyo22Kingaku102.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku102.TabIndex = 79
        Me.lblFhyo22Kingaku102.Text = "⑩"
        '
        'lblFhyo22Kingaku101
        '
        appearance34.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku101.Appearance = appearance34
        Me.lblFhyo22Kingaku101.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku101.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku101.JustifyFull = True
        Me.lblFhyo22Kingaku101.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku101.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku101.Location = New System.Drawing.Point(35, 453)
        Me.lblFhyo22Kingaku101.Name = "lblFhyo22Kingaku101"
        Me.lblFhyo22Kingaku101.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo22Kingaku101.TabIndex = 72
        Me.lblFhyo22Kingaku101.Text = "課税貨物に係る消費税額"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(34, 452)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine53.TabIndex = 914
        Me.JalnorexLine53.TabStop = False
        '
        'lblFhyo22Kingaku113
        '
        appearance37.TextHAlignAsString = "Center"
        appearance37.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku113.Appearance = appearance37
        Me.lblFhyo22Kingaku113.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku113.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku113.Location = New System.Drawing.Point(348, 494)
        Me.lblFhyo22Kingaku113.Name = "lblFhyo22Kingaku113"
        Me.lblFhyo22Kingaku113.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku113.TabIndex = 81
        Me.lblFhyo22Kingaku113.Text = "⑪"
        '
        'lblFhyo22Kingaku111
        '
        appearance38.TextVAlignAsString = "Bottom"
        Me.lblFhyo22Kingaku111.Appearance = appearance38
        Me.lblFhyo22Kingaku111.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku111.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku111.JustifyFull = True
        Me.lblFhyo22Kingaku111.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku111.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku111.Location = New System.Drawing.Point(35, 494)
        Me.lblFhyo22Kingaku111.Name = "lblFhyo22Kingaku111"
        Me.lblFhyo22Kingaku111.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo22Kingaku111.TabIndex = 591
        Me.lblFhyo22Kingaku111.Text = "納税義務の免除を受けない（受ける）こととなった"
        '
        'lblFhyo22Kingaku112
        '
        appearance39.TextVAlignAsString = "Top"
        Me.lblFhyo22Kingaku112.Appearance = appearance39
        Me.lblFhyo22Kingaku112.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku112.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku112.JustifyFull = True
        Me.lblFhyo22Kingaku112.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku112.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku112.Location = New System.Drawing.Point(35, 514)
        Me.lblFhyo22Kingaku112.Name = "lblFhyo22Kingaku112"
        Me.lblFhyo22Kingaku112.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo22Kingaku112.TabIndex = 592
        Me.lblFhyo22Kingaku112.Text = "場合における消費税額の調整（加算又は減算）額"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(34, 493)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine38.TabIndex = 913
        Me.JalnorexLine38.TabStop = False
        '
        'lblFhyo22Kingaku122
        '
        appearance52.TextHAlignAsString = "Center"
        appearance52.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku122.Appearance = appearance52
        Me.lblFhyo22Kingaku122.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku122.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku122.Location = New System.Drawing.Point(348, 535)
        Me.lblFhyo22Kingaku122.Name = "lblFhyo22Kingaku122"
        Me.lblFhyo22Kingaku122.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku122.TabIndex = 83
        Me.lblFhyo22Kingaku122.Text = "⑫"
        '
        'lblFhyo22Kingaku121
        '
        appearance53.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku121.Appearance = appearance53
        Me.lblFhyo22Kingaku121.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku121.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku121.JustifyFull = True
        Me.lblFhyo22Kingaku121.JustifyPaddingLeft = 10
        Me.lblFhyo22Kingaku121.JustifyPaddingRight = 10
        Me.lblFhyo22Kingaku121.Location = New System.Drawing.Point(2, 535)
        Me.lblFhyo22Kingaku121.Name = "lblFhyo22Kingaku121"
        Me.lblFhyo22Kingaku121.Size = New System.Drawing.Size(345, 40)
        Me.lblFhyo22Kingaku121.TabIndex = 580
        Me.lblFhyo22Kingaku121.Text = "課税仕入れ等の税額の合計額（⑨＋⑩±⑪）"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(34, 534)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine19.TabIndex = 912
        Me.JalnorexLine19.TabStop = False
        '
        'lblFhyo22Kingaku134
        '
        appearance54.TextHAlignAsString = "Center"
        appearance54.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku134.Appearance = appearance54
        Me.lblFhyo22Kingaku134.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku134.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku134.Location = New System.Drawing.Point(348, 576)
        Me.lblFhyo22Kingaku134.Name = "lblFhyo22Kingaku134"
        Me.lblFhyo22Kingaku134.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku134.TabIndex = 86
        Me.lblFhyo22Kingaku134.Text = "⑬"
        '
        'lblFhyo22Kingaku132
        '
        appearance55.TextVAlignAsString = "Top"
        Me.lblFhyo22Kingaku132.Appearance = appearance55
        Me.lblFhyo22Kingaku132.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku132.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku132.JustifyFull = True
        Me.lblFhyo22Kingaku132.JustifyPaddingLeft = 10
        Me.lblFhyo22Kingaku132.JustifyPaddingRight = 10
        Me.lblFhyo22Kingaku132.Location = New System.Drawing.Point(2, 596)
        Me.lblFhyo22Kingaku132.Name = "lblFhyo22Kingaku132"
        Me.lblFhyo22Kingaku132.Size = New System.Drawing.Size(259, 20)
        Me.lblFhyo22Kingaku132.TabIndex = 606
        Me.lblFhyo22Kingaku132.Text = "課税売上割合が９５％以上の場合"
        '
        'lblFhyo22Kingaku131
        '
        appearance56.TextVAlignAsString = "Bottom"
        Me.lblFhyo22Kingaku131.Appearance = appearance56
        Me.lblFhyo22Kingaku131.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku131.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku131.JustifyFull = True
        Me.lblFhyo22Kingaku131.JustifyPaddingLeft = 10
        Me.lblFhyo22Kingaku131.JustifyPaddingRight = 10
        Me.lblFhyo22Kingaku131.Location = New System.Drawing.Point(2, 576)
        Me.lblFhyo22Kingaku131.Name = "lblFhyo22Kingaku131"
        Me.lblFhyo22Kingaku131.Size = New System.Drawing.Size(259, 20)
        Me.lblFhyo22Kingaku131.TabIndex = 605
        Me.lblFhyo22Kingaku131.Text = "課税売上高が５億円以下、かつ、"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 575)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine47.TabIndex = 911
        Me.JalnorexLine47.TabStop = False
        '
        'lblFhyo22Kingaku141
        '
        appearance57.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku141.Appearance = appearance57
        Me.lblFhyo22Kingaku141.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku141.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku141.JustifyFull = True
        Me.lblFhyo22Kingaku141.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku141.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku141.Location = New System.Drawing.Point(99, 617)
        Me.lblFhyo22Kingaku141.Name = "lblFhyo22Kingaku141"
        Me.lblFhyo22Kingaku141.Size = New System.Drawing.Size(248, 40)
        Me.lblFhyo22Kingaku141.TabIndex = 910
        Me.lblFhyo22Kingaku141.Text = "⑫のうち、課税売上げにのみ要するもの"
        '
        'lblKobetsuTaiou
        '
        Me.lblKobetsuTaiou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobetsuTaiou.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKobetsuTaiou.IsVertical = True
        Me.lblKobetsuTaiou.Location = New System.Drawing.Point(73, 617)
        Me.lblKobetsuTaiou.Name = "lblKobetsuTaiou"
        Me.lblKobetsuTaiou.Size = New System.Drawing.Size(18, 122)
        Me.lblKobetsuTaiou.TabIndex = 909
        Me.lblKobetsuTaiou.TabStop = False
        Me.lblKobetsuTaiou.Text = "個別対応方式"
        Me.lblKobetsuTaiou.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(0, 616)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine52.TabIndex = 908
        Me.JalnorexLine52.TabStop = False
        '
        'lblFhyo22Kingaku142
        '
        appearance67.TextHAlignAsString = "Center"
        appearance67.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku142.Appearance = appearance67
        Me.lblFhyo22Kingaku142.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku142.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku142.Location = New System.Drawing.Point(348, 617)
        Me.lblFhyo22Kingaku142.Name = "lblFhyo22Kingaku142"
        Me.lblFhyo22Kingaku142.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku142.TabIndex = 92
        Me.lblFhyo22Kingaku142.Text = "⑭"
        '
        'lblFhyo22Kingaku153
        '
        appearance59.TextHAlignAsString = "Center"
        appearance59.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku153.Appearance = appearance59
        Me.lblFhyo22Kingaku153.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku153.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku153.Location = New System.Drawing.Point(348, 658)
        Me.lblFhyo22Kingaku153.Name = "lblFhyo22Kingaku153"
        Me.lblFhyo22Kingaku153.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku153.TabIndex = 94
        Me.lblFhyo22Kingaku153.Text = "⑮"
        '
        'lblFhyo22Kingaku152
        '
        appearance60.TextVAlignAsString = "Top"
        Me.lblFhyo22Kingaku152.Appearance = appearance60
        Me.lblFhyo22Kingaku152.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku152.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku152.JustifyFull = True
        Me.lblFhyo22Kingaku152.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku152.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku152.Location = New System.Drawing.Point(99, 678)
        Me.lblFhyo22Kingaku152.Name = "lblFhyo22Kingaku152"
        Me.lblFhyo22Kingaku152.Size = New System.Drawing.Size(248, 20)
        Me.lblFhyo22Kingaku152.TabIndex = 621
        Me.lblFhyo22Kingaku152.Text = "共通して要するもの"
        '
        'lblFhyo22Kingaku151
        '
        appearance61.TextVAlignAsString = "Bottom"
        Me.lblFhyo22Kingaku151.Appearance = appearance61
        Me.lblFhyo22Kingaku151.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku151.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku151.JustifyFull = True
        Me.lblFhyo22Kingaku151.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku151.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku151.Location = New System.Drawing.Point(99, 658)
        Me.lblFhyo22Kingaku151.Name = "lblFhyo22Kingaku151"
        Me.lblFhyo22Kingaku151.Size = New System.Drawing.Size(248, 20)
        Me.lblFhyo22Kingaku151.TabIndex = 620
        Me.lblFhyo22Kingaku151.Text = "⑫のうち、課税売上げと非課税売上げに"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(98, 657)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(269, 1)
        Me.JalnorexLine48.TabIndex = 907
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.Location = New System.Drawing.Point(98, 617)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine46.TabIndex = 906
        Me.JalnorexLine46.TabStop = False
        '
        'lblFhyo22Kingaku164
        '
        appearance58.TextHAlignAsString = "Center"
        appearance58.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku164.Appearance = appearance58
        Me.lblFhyo22Kingaku164.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku164.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku164.Location = New System.Drawing.Point(348, 699)
        Me.lblFhyo22Kingaku164.Name = "lblFhyo22Kingaku164"
        Me.lblFhyo22Kingaku164.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku164.TabIndex = 96
        Me.lblFhyo22Kingaku164.Text = "⑯"
        '
        'lblFhyo22Kingaku163
        '
        appearance68.TextHAlignAsString = "Right"
        appearance68.TextVAlignAsString = "Top"
        Me.lblFhyo22Kingaku163.Appearance = appearance68
        Me.lblFhyo22Kingaku163.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku163.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku163.Location = New System.Drawing.Point(172, 719)
        Me.lblFhyo22Kingaku163.Name = "lblFhyo22Kingaku163"
        Me.lblFhyo22Kingaku163.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo22Kingaku163.TabIndex = 612
        '
    End Sub

End Class
