Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmShzV272Fuhyo1
    Inherits frmShz8PerTreePageBase

#Region "init page"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        'JalnorexLine20
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine20.TabIndex = 93
        Me.JalnorexLine20.TabStop = False
        'JalnorexLine19
        Me.JalnorexLine19.LineType = JalnorexLine.LineTypes.ShortHorizon
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 489)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine19.TabIndex = 92
        Me.JalnorexLine19.TabStop = False
        'lblFhyo1Kingaku5_2No
        Appearance120.TextHAlignAsString = "Center"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku5_2No.Appearance = Appearance120
        Me.lblFhyo1Kingaku5_2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku5_2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku5_2No.Location = New System.Drawing.Point(160, 327)
        Me.lblFhyo1Kingaku5_2No.Name = "lblFhyo1Kingaku5_2No"
        Me.lblFhyo1Kingaku5_2No.Size = New System.Drawing.Size(17, 40)
        Me.lblFhyo1Kingaku5_2No.TabIndex = 90
        Me.lblFhyo1Kingaku5_2No.Text = "⑤❘2"
        'lblFhyo1Kingaku5_21
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku5_21.Appearance = Appearance42
        Me.lblFhyo1Kingaku5_21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku5_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku5_21.JustifyFull = True
        Me.lblFhyo1Kingaku5_21.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku5_21.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku5_21.Location = New System.Drawing.Point(72, 327)
        Me.lblFhyo1Kingaku5_21.Name = "lblFhyo1Kingaku5_21"
        Me.lblFhyo1Kingaku5_21.Size = New System.Drawing.Size(84, 14)
        Me.lblFhyo1Kingaku5_21.TabIndex = 88
        Me.lblFhyo1Kingaku5_21.Text = "特定課税仕入"
        'lblFhyo1Kingaku5_1No
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku5_1No.Appearance = Appearance45
        Me.lblFhyo1Kingaku5_1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku5_1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku5_1No.Location = New System.Drawing.Point(160, 286)
        Me.lblFhyo1Kingaku5_1No.Name = "lblFhyo1Kingaku5_1No"
        Me.lblFhyo1Kingaku5_1No.Size = New System.Drawing.Size(17, 40)
        Me.lblFhyo1Kingaku5_1No.TabIndex = 87
        Me.lblFhyo1Kingaku5_1No.Text = "⑤❘1"
        'lblFhyo1Kingaku5_12
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Top"
        Me.lblFhyo1Kingaku5_12.Appearance = Appearance96
        Me.lblFhyo1Kingaku5_12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku5_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku5_12.JustifyFull = True
        Me.lblFhyo1Kingaku5_12.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku5_12.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku5_12.Location = New System.Drawing.Point(72, 306)
        Me.lblFhyo1Kingaku5_12.Name = "lblFhyo1Kingaku5_12"
        Me.lblFhyo1Kingaku5_12.Size = New System.Drawing.Size(84, 20)
        Me.lblFhyo1Kingaku5_12.TabIndex = 86
        Me.lblFhyo1Kingaku5_12.Text = "対価に係る税額"
        'lblFhyo1Kingaku5_11
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku5_11.Appearance = Appearance95
        Me.lblFhyo1Kingaku5_11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku5_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku5_11.JustifyFull = True
        Me.lblFhyo1Kingaku5_11.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku5_11.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku5_11.Location = New System.Drawing.Point(72, 286)
        Me.lblFhyo1Kingaku5_11.Name = "lblFhyo1Kingaku5_11"
        Me.lblFhyo1Kingaku5_11.Size = New System.Drawing.Size(84, 20)
        Me.lblFhyo1Kingaku5_11.TabIndex = 85
        Me.lblFhyo1Kingaku5_11.Text = "売上げの返還等"
        'lblFhyo1Kingaku5No
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku5No.Appearance = Appearance49
        Me.lblFhyo1Kingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku5No.Location = New System.Drawing.Point(158, 245)
        Me.lblFhyo1Kingaku5No.Name = "lblFhyo1Kingaku5No"
        Me.lblFhyo1Kingaku5No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku5No.TabIndex = 84
        Me.lblFhyo1Kingaku5No.Text = "⑤"
        'lblFhyo1Kingaku52
        Appearance122.TextHAlignAsString = "Center"
        Appearance122.TextVAlignAsString = "Top"
        Me.lblFhyo1Kingaku52.Appearance = Appearance122
        Me.lblFhyo1Kingaku52.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku52.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku52.JustifyFull = True
        Me.lblFhyo1Kingaku52.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku52.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku52.Location = New System.Drawing.Point(48, 265)
        Me.lblFhyo1Kingaku52.Name = "lblFhyo1Kingaku52"
        Me.lblFhyo1Kingaku52.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1Kingaku52.TabIndex = 83
        Me.lblFhyo1Kingaku52.Text = "に係る税額"
        'lblFhyo1Kingaku51
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku51.Appearance = Appearance94
        Me.lblFhyo1Kingaku51.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku51.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku51.JustifyFull = True
        Me.lblFhyo1Kingaku51.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku51.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku51.Location = New System.Drawing.Point(48, 245)
        Me.lblFhyo1Kingaku51.Name = "lblFhyo1Kingaku51"
        Me.lblFhyo1Kingaku51.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1Kingaku51.TabIndex = 82
        Me.lblFhyo1Kingaku51.Text = "返還等対価"
        'JalnorexLine18
        Me.JalnorexLine18.LineType = JalnorexLine.LineTypes.ShortHorizon
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 448)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine18.TabIndex = 81
        Me.JalnorexLine18.TabStop = False
        'JalnorexLine17
        Me.JalnorexLine17.LineType = JalnorexLine.LineTypes.ShortHorizon
        Me.JalnorexLine17.Location = New System.Drawing.Point(71, 326)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(752, 1)
        Me.JalnorexLine17.TabIndex = 80
        Me.JalnorexLine17.TabStop = False
        'JalnorexLine16
        Me.JalnorexLine16.LineType = JalnorexLine.LineTypes.ShortHorizon
        Me.JalnorexLine16.Location = New System.Drawing.Point(47, 285)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine16.TabIndex = 79
        Me.JalnorexLine16.TabStop = False
        'lblFhyo1Kingaku4No
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku4No.Appearance = Appearance92
        Me.lblFhyo1Kingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku4No.Location = New System.Drawing.Point(158, 204)
        Me.lblFhyo1Kingaku4No.Name = "lblFhyo1Kingaku4No"
        Me.lblFhyo1Kingaku4No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku4No.TabIndex = 78
        Me.lblFhyo1Kingaku4No.Text = "④"
        'lblFhyo1Kingaku42
        Appearance121.TextHAlignAsString = "Center"
        Appearance121.TextVAlignAsString = "Top"
        Me.lblFhyo1Kingaku42.Appearance = Appearance121
        Me.lblFhyo1Kingaku42.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku42.JustifyFull = True
        Me.lblFhyo1Kingaku42.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku42.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku42.Location = New System.Drawing.Point(48, 224)
        Me.lblFhyo1Kingaku42.Name = "lblFhyo1Kingaku42"
        Me.lblFhyo1Kingaku42.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1Kingaku42.TabIndex = 77
        Me.lblFhyo1Kingaku42.Text = "仕入税額"
        'lblFhyo1Kingaku41
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku41.Appearance = Appearance91
        Me.lblFhyo1Kingaku41.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku41.JustifyFull = True
        Me.lblFhyo1Kingaku41.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku41.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku41.Location = New System.Drawing.Point(48, 204)
        Me.lblFhyo1Kingaku41.Name = "lblFhyo1Kingaku41"
        Me.lblFhyo1Kingaku41.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1Kingaku41.TabIndex = 76
        Me.lblFhyo1Kingaku41.Text = "控除対象"
        'JalnorexLine15
        Me.JalnorexLine15.LineType = JalnorexLine.LineTypes.LongVertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(47, 203)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 245)
        Me.JalnorexLine15.TabIndex = 75
        Me.JalnorexLine15.TabStop = False
        'JalnorexLine14
        Me.JalnorexLine14.LineType = JalnorexLine.LineTypes.ShortHorizon
        Me.JalnorexLine14.Location = New System.Drawing.Point(47, 244)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine14.TabIndex = 74
        Me.JalnorexLine14.TabStop = False
        'lblFhyo1Kingaku3No
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku3No.Appearance = Appearance90
        Me.lblFhyo1Kingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku3No.Location = New System.Drawing.Point(158, 163)
        Me.lblFhyo1Kingaku3No.Name = "lblFhyo1Kingaku3No"
        Me.lblFhyo1Kingaku3No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku3No.TabIndex = 73
        Me.lblFhyo1Kingaku3No.Text = "③"
        'lblFhyo1Kingaku32
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Top"
        Me.lblFhyo1Kingaku32.Appearance = Appearance88
        Me.lblFhyo1Kingaku32.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku32.JustifyFull = True
        Me.lblFhyo1Kingaku32.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku32.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku32.Location = New System.Drawing.Point(2, 183)
        Me.lblFhyo1Kingaku32.Name = "lblFhyo1Kingaku32"
        Me.lblFhyo1Kingaku32.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1Kingaku32.TabIndex = 72
        Me.lblFhyo1Kingaku32.Text = "調整税額"
        'lblFhyo1Kingaku31
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku31.Appearance = Appearance87
        Me.lblFhyo1Kingaku31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku31.JustifyFull = True
        Me.lblFhyo1Kingaku31.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku31.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku31.Location = New System.Drawing.Point(2, 163)
        Me.lblFhyo1Kingaku31.Name = "lblFhyo1Kingaku31"
        Me.lblFhyo1Kingaku31.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1Kingaku31.TabIndex = 71
        Me.lblFhyo1Kingaku31.Text = "控除過大"
        'lblFhyo1Kingaku1_11
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku1_11.Appearance = Appearance57
        Me.lblFhyo1Kingaku1_11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku1_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku1_11.JustifyFull = True
        Me.lblFhyo1Kingaku1_11.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku1_11.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku1_11.Location = New System.Drawing.Point(25, 42)
        Me.lblFhyo1Kingaku1_11.Name = "lblFhyo1Kingaku1_11"
        Me.lblFhyo1Kingaku1_11.Size = New System.Drawing.Size(131, 21)
        Me.lblFhyo1Kingaku1_11.TabIndex = 69
        Me.lblFhyo1Kingaku1_11.Text = "課税資産の譲渡等"
        'JalnorexLine13
        Me.JalnorexLine13.LineType = JalnorexLine.LineTypes.ShortHorizon
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 203)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine13.TabIndex = 68
        Me.JalnorexLine13.TabStop = False
        'JalnorexLine12
        Me.JalnorexLine12.LineType = JalnorexLine.LineTypes.ShortHorizon
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 161)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine12.TabIndex = 67
        Me.JalnorexLine12.TabStop = False
        'lblFhyo1Kingaku11
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku11.Appearance = Appearance59
        Me.lblFhyo1Kingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku11.JustifyFull = True
        Me.lblFhyo1Kingaku11.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku11.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku11.Location = New System.Drawing.Point(2, 1)
        Me.lblFhyo1Kingaku11.Name = "lblFhyo1Kingaku11"
        Me.lblFhyo1Kingaku11.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo1Kingaku11.TabIndex = 66
        Me.lblFhyo1Kingaku11.Text = "課税標準額"
        'lblFhyo1Kingaku1No
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku1No.Appearance = Appearance58
        Me.lblFhyo1Kingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku1No.Location = New System.Drawing.Point(158, 1)
        Me.lblFhyo1Kingaku1No.Name = "lblFhyo1Kingaku1No"
        Me.lblFhyo1Kingaku1No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku1No.TabIndex = 64
        Me.lblFhyo1Kingaku1No.Text = "①"
        'JalnorexLine11
        Me.JalnorexLine11.LineType = JalnorexLine.LineTypes.LongVertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(157, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 818)
        Me.JalnorexLine11.TabIndex = 65
        Me.JalnorexLine11.TabStop = False
        'JalnorexLine10
        Me.JalnorexLine10.LineType = JalnorexLine.LineTypes.ShortHorizon
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 41)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine10.TabIndex = 63
        Me.JalnorexLine10.TabStop = False
        'JalnorexLine9
        Me.JalnorexLine9.LineType = JalnorexLine.LineTypes.LongVertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 818)
        Me.JalnorexLine9.TabIndex = 55
        Me.JalnorexLine9.TabStop = False
        'JalnorexLine8
        Me.JalnorexLine8.LineType = JalnorexLine.LineTypes.LongVertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 818)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        'JalnorexLine7
        Me.JalnorexLine7.LineType = JalnorexLine.LineTypes.LongVertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 818)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = False
        'JalnorexLine5
        Me.JalnorexLine5.LineType = JalnorexLine.LineTypes.LongVertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 818)
        Me.JalnorexLine5.TabIndex = 51
        Me.JalnorexLine5.TabStop = False
        'JalnorexLine6
        Me.JalnorexLine6.LineType = JalnorexLine.LineTypes.ShortHorizon
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine6.TabIndex = 52
        Me.JalnorexLine6.TabStop = False
        'JalnorexLine4
        Me.JalnorexLine4.LineType = JalnorexLine.LineTypes.LongVertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(823, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 818)
        Me.JalnorexLine4.TabIndex = 3
        Me.JalnorexLine4.TabStop = False
        'JalnorexLine3
        Me.JalnorexLine3.LineType = JalnorexLine.LineTypes.ShortHorizon
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 818)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        'JalnorexLine1
        Me.JalnorexLine1.LineType = JalnorexLine.LineTypes.LongVertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 820)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        'lblTotalDYen
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblTotalDYen.Appearance = Appearance40
        Me.lblTotalDYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalDYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalDYen.Location = New System.Drawing.Point(803, 2)
        Me.lblTotalDYen.Name = "lblTotalDYen"
        Me.lblTotalDYen.Size = New System.Drawing.Size(16, 15)
        Me.lblTotalDYen.TabIndex = 865
        Me.lblTotalDYen.Text = "円"
        'lblZeiritsuBYen
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblZeiritsuBYen.Appearance = Appearance50
        Me.lblZeiritsuBYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuBYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuBYen.Location = New System.Drawing.Point(480, 2)
        Me.lblZeiritsuBYen.Name = "lblZeiritsuBYen"
        Me.lblZeiritsuBYen.Size = New System.Drawing.Size(16, 15)
        Me.lblZeiritsuBYen.TabIndex = 867
        Me.lblZeiritsuBYen.Text = "円"
        'JalnorexLine59
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine59.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(823, 819)
        Me.JalnorexLine59.TabIndex = 924
        Me.JalnorexLine59.TabStop = False
        'lblTotalD2
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblTotalD2.Appearance = Appearance54
        Me.lblTotalD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalD2.Location = New System.Drawing.Point(662, 22)
        Me.lblTotalD2.Name = "lblTotalD2"
        Me.lblTotalD2.Size = New System.Drawing.Size(160, 20)
        Me.lblTotalD2.TabIndex = 62
        Me.lblTotalD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        'lblTotalD1
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Bottom"
        Me.lblTotalD1.Appearance = Appearance53
        Me.lblTotalD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalD1.Location = New System.Drawing.Point(662, 2)
        Me.lblTotalD1.Name = "lblTotalD1"
        Me.lblTotalD1.Size = New System.Drawing.Size(160, 20)
        Me.lblTotalD1.TabIndex = 61
        Me.lblTotalD1.Text = "合計 Ｄ"
        'lblZeiritsuC2
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblZeiritsuC2.Appearance = Appearance47
        Me.lblZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC2.Location = New System.Drawing.Point(501, 22)
        Me.lblZeiritsuC2.Name = "lblZeiritsuC2"
        Me.lblZeiritsuC2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuC2.TabIndex = 60
        Me.lblZeiritsuC2.Text = "Ｃ"
        'lblZeiritsuC1
        Appearance125.TextHAlignAsString = "Center"
        Appearance125.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuC1.Appearance = Appearance125
        Me.lblZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC1.Location = New System.Drawing.Point(501, 2)
        Me.lblZeiritsuC1.Name = "lblZeiritsuC1"
        Me.lblZeiritsuC1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuC1.TabIndex = 59
        Me.lblZeiritsuC1.Text = "税率6.3％適用分"
        'lblZeiritsuB2
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblZeiritsuB2.Appearance = Appearance28
        Me.lblZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB2.Location = New System.Drawing.Point(340, 22)
        Me.lblZeiritsuB2.Name = "lblZeiritsuB2"
        Me.lblZeiritsuB2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuB2.TabIndex = 58
        Me.lblZeiritsuB2.Text = "Ｂ"
        'lblZeiritsuB1
        Appearance151.TextHAlignAsString = "Center"
        Appearance151.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuB1.Appearance = Appearance151
        Me.lblZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB1.Location = New System.Drawing.Point(340, 2)
        Me.lblZeiritsuB1.Name = "lblZeiritsuB1"
        Me.lblZeiritsuB1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuB1.TabIndex = 57
        Me.lblZeiritsuB1.Text = "税率４％適用分"
        'lblZeiritsuA2
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblZeiritsuA2.Appearance = Appearance24
        Me.lblZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA2.Location = New System.Drawing.Point(179, 22)
        Me.lblZeiritsuA2.Name = "lblZeiritsuA2"
        Me.lblZeiritsuA2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuA2.TabIndex = 56
        Me.lblZeiritsuA2.Text = "Ａ"
        'lblZeiritsuA1
        Appearance126.TextHAlignAsString = "Center"
        Appearance126.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuA1.Appearance = Appearance126
        Me.lblZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA1.Location = New System.Drawing.Point(179, 2)
        Me.lblZeiritsuA1.Name = "lblZeiritsuA1"
        Me.lblZeiritsuA1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuA1.TabIndex = 5
        Me.lblZeiritsuA1.Text = "税率３％適用分"
        'lblKbn
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance56
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.JustifyFull = True
        Me.lblKbn.JustifyPaddingLeft = 20
        Me.lblKbn.JustifyPaddingRight = 20
        Me.lblKbn.Location = New System.Drawing.Point(2, 2)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(176, 40)
        Me.lblKbn.TabIndex = 4
        Me.lblKbn.Text = "区分"
        'JalnorexLine2
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine2.LineType = JalnorexLine.LineTypes.ShortHorizon
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(825, 2)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        'lblKeikaSochiKazeiKikan1
        Appearance138.TextVAlignAsString = "Middle"
        Me.lblKeikaSochiKazeiKikan1.Appearance = Appearance138
        Me.lblKeikaSochiKazeiKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeikaSochiKazeiKikan1.JustifyFull = True
        Me.lblKeikaSochiKazeiKikan1.Location = New System.Drawing.Point(618, 12)
        Me.lblKeikaSochiKazeiKikan1.Name = "lblKeikaSochiKazeiKikan1"
        Me.lblKeikaSochiKazeiKikan1.Size = New System.Drawing.Size(227, 40)
        Me.lblKeikaSochiKazeiKikan1.TabIndex = 862
        Me.lblKeikaSochiKazeiKikan1.Text = "()"
        'lblKeikaSochiKazeiKikan2
        Appearance114.TextVAlignAsString = "Middle"
        Me.lblKeikaSochiKazeiKikan2.Appearance = Appearance114
        Me.lblKeikaSochiKazeiKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeikaSochiKazeiKikan2.JustifyFull = True
        Me.lblKeikaSochiKazeiKikan2.Location = New System.Drawing.Point(643, 14)
        Me.lblKeikaSochiKazeiKikan2.Name = "lblKeikaSochiKazeiKikan2"
        Me.lblKeikaSochiKazeiKikan2.Size = New System.Drawing.Size(177, 16)
        Me.lblKeikaSochiKazeiKikan2.TabIndex = 863
        Me.lblKeikaSochiKazeiKikan2.Text = "経過措置対象課税資産の"
        'lblKeikaSochiKazeiKikan3
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblKeikaSochiKazeiKikan3.Appearance = Appearance99
        Me.lblKeikaSochiKazeiKikan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeikaSochiKazeiKikan3.JustifyFull = True
    End Sub

#End Region

End Class
