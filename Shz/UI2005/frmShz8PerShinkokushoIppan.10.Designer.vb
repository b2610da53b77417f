Option Strict Off
Option Explicit On

Partial Public Class frmShz8PerShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim appearance596 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance597 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance598 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance599 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance600 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance601 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance602 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance603 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance604 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance605 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance606 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance607 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance608 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance609 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance610 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance611 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance612 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance613 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance614 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance615 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance616 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblIppanKingaku7x1
        '
        Me.lblIppanKingaku7x1.Size = New System.Drawing.Size(158, 31)
        Me.lblIppanKingaku7x1.TabIndex = 1207
        Me.lblIppanKingaku7x1.Text = "控　除　税　額　小　計　(④＋⑤＋⑥)"
        '
        'lblBango6
        '
        appearance596.BorderColor = System.Drawing.Color.Black
        appearance596.TextHAlignAsString = "Center"
        appearance596.TextVAlignAsString = "Middle"
        Me.lblBango6.Appearance = appearance596
        Me.lblBango6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango6.Location = New System.Drawing.Point(384, 168)
        Me.lblBango6.Name = "lblBango6"
        Me.lblBango6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango6.Size = New System.Drawing.Size(25, 25)
        Me.lblBango6.TabIndex = 1206
        Me.lblBango6.Text = "10"
        '
        'lblIppanKingaku6x2
        '
        appearance597.BorderColor = System.Drawing.Color.Black
        appearance597.TextHAlignAsString = "Center"
        appearance597.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku6x2.Appearance = appearance597
        Me.lblIppanKingaku6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku6x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku6x2.Location = New System.Drawing.Point(184, 168)
        Me.lblIppanKingaku6x2.Name = "lblIppanKingaku6x2"
        Me.lblIppanKingaku6x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku6x2.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku6x2.TabIndex = 1203
        Me.lblIppanKingaku6x2.Text = "⑥"
        '
        'lblIppanKingaku6x1
        '
        appearance598.BorderColor = System.Drawing.Color.Black
        appearance598.TextHAlignAsString = "Center"
        appearance598.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku6x1.Appearance = appearance598
        Me.lblIppanKingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku6x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku6x1.JustifyFull = True
        Me.lblIppanKingaku6x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku6x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku6x1.Location = New System.Drawing.Point(27, 168)
        Me.lblIppanKingaku6x1.Name = "lblIppanKingaku6x1"
        Me.lblIppanKingaku6x1.Size = New System.Drawing.Size(158, 25)
        Me.lblIppanKingaku6x1.TabIndex = 1202
        Me.lblIppanKingaku6x1.Text = "貸倒れに係る税額"
        '
        'lblBango5
        '
        appearance599.BorderColor = System.Drawing.Color.Black
        appearance599.TextHAlignAsString = "Center"
        appearance599.TextVAlignAsString = "Middle"
        Me.lblBango5.Appearance = appearance599
        Me.lblBango5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango5.Location = New System.Drawing.Point(384, 138)
        Me.lblBango5.Name = "lblBango5"
        Me.lblBango5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango5.Size = New System.Drawing.Size(25, 31)
        Me.lblBango5.TabIndex = 1201
        Me.lblBango5.Text = "09"
        '
        'lblIppanKingaku5x3
        '
        appearance600.BorderColor = System.Drawing.Color.Black
        appearance600.TextHAlignAsString = "Center"
        appearance600.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku5x3.Appearance = appearance600
        Me.lblIppanKingaku5x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku5x3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku5x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku5x3.Location = New System.Drawing.Point(184, 138)
        Me.lblIppanKingaku5x3.Name = "lblIppanKingaku5x3"
        Me.lblIppanKingaku5x3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku5x3.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku5x3.TabIndex = 1198
        Me.lblIppanKingaku5x3.Text = "⑤"
        '
        'lblKojogaku
        '
        appearance601.BorderColor = System.Drawing.Color.Black
        appearance601.TextHAlignAsString = "Center"
        appearance601.TextVAlignAsString = "Middle"
        Me.lblKojogaku.Appearance = appearance601
        Me.lblKojogaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojogaku.Location = New System.Drawing.Point(5, 114)
        Me.lblKojogaku.Name = "lblKojogaku"
        Me.lblKojogaku.Size = New System.Drawing.Size(23, 109)
        Me.lblKojogaku.TabIndex = 1196
        Me.lblKojogaku.Text = "控" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) &
    Global.Microsoft.VisualBasic.ChrW(10) & "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'lblBango4
        '
        appearance602.BorderColor = System.Drawing.Color.Black
        appearance602.TextHAlignAsString = "Center"
        appearance602.TextVAlignAsString = "Middle"
        Me.lblBango4.Appearance = appearance602
        Me.lblBango4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango4.Location = New System.Drawing.Point(384, 114)
        Me.lblBango4.Name = "lblBango4"
        Me.lblBango4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango4.Size = New System.Drawing.Size(25, 25)
        Me.lblBango4.TabIndex = 909
        Me.lblBango4.Text = "08"
        '
        'lblIppanKingaku4x2
        '
        appearance603.BorderColor = System.Drawing.Color.Black
        appearance603.TextHAlignAsString = "Center"
        appearance603.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku4x2.Appearance = appearance603
        Me.lblIppanKingaku4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku4x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku4x2.Location = New System.Drawing.Point(184, 114)
        Me.lblIppanKingaku4x2.Name = "lblIppanKingaku4x2"
        Me.lblIppanKingaku4x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku4x2.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku4x2.TabIndex = 906
        Me.lblIppanKingaku4x2.Text = "④"
        '
        'lblIppanKingaku4x1
        '
        appearance604.BorderColor = System.Drawing.Color.Black
        appearance604.TextHAlignAsString = "Center"
        appearance604.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku4x1.Appearance = appearance604
        Me.lblIppanKingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku4x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku4x1.JustifyFull = True
        Me.lblIppanKingaku4x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku4x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku4x1.Location = New System.Drawing.Point(27, 114)
        Me.lblIppanKingaku4x1.Name = "lblIppanKingaku4x1"
        Me.lblIppanKingaku4x1.Size = New System.Drawing.Size(158, 25)
        Me.lblIppanKingaku4x1.TabIndex = 905
        Me.lblIppanKingaku4x1.Text = "控除対象仕入税額"
        '
        'lblBango3
        '
        appearance605.BorderColor = System.Drawing.Color.Black
        appearance605.TextHAlignAsString = "Center"
        appearance605.TextVAlignAsString = "Middle"
        Me.lblBango3.Appearance = appearance605
        Me.lblBango3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango3.Location = New System.Drawing.Point(384, 90)
        Me.lblBango3.Name = "lblBango3"
        Me.lblBango3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango3.Size = New System.Drawing.Size(25, 25)
        Me.lblBango3.TabIndex = 903
        Me.lblBango3.Text = "07"
        '
        'lblIppanKingaku3x2
        '
        appearance606.BorderColor = System.Drawing.Color.Black
        appearance606.TextHAlignAsString = "Center"
        appearance606.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku3x2.Appearance = appearance606
        Me.lblIppanKingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku3x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku3x2.Location = New System.Drawing.Point(184, 90)
        Me.lblIppanKingaku3x2.Name = "lblIppanKingaku3x2"
        Me.lblIppanKingaku3x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku3x2.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku3x2.TabIndex = 900
        Me.lblIppanKingaku3x2.Text = "③"
        '
        'lblIppanKingaku3x1
        '
        appearance607.BorderColor = System.Drawing.Color.Black
        appearance607.TextHAlignAsString = "Center"
        appearance607.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku3x1.Appearance = appearance607
        Me.lblIppanKingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku3x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku3x1.JustifyFull = True
        Me.lblIppanKingaku3x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku3x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku3x1.Location = New System.Drawing.Point(5, 90)
        Me.lblIppanKingaku3x1.Name = "lblIppanKingaku3x1"
        Me.lblIppanKingaku3x1.Size = New System.Drawing.Size(180, 25)
        Me.lblIppanKingaku3x1.TabIndex = 899
        Me.lblIppanKingaku3x1.Text = "控除過大調整税額"
        '
        'lblBango2
        '
        appearance608.BorderColor = System.Drawing.Color.Black
        appearance608.TextHAlignAsString = "Center"
        appearance608.TextVAlignAsString = "Middle"
        Me.lblBango2.Appearance = appearance608
        Me.lblBango2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango2.Location = New System.Drawing.Point(384, 66)
        Me.lblBango2.Name = "lblBango2"
        Me.lblBango2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango2.Size = New System.Drawing.Size(25, 25)
        Me.lblBango2.TabIndex = 898
        Me.lblBango2.Text = "06"
        '
        'lblIppanKingaku2x2
        '
        appearance609.BorderColor = System.Drawing.Color.Black
        appearance609.TextHAlignAsString = "Center"
        appearance609.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku2x2.Appearance = appearance609
        Me.lblIppanKingaku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku2x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku2x2.Location = New System.Drawing.Point(184, 66)
        Me.lblIppanKingaku2x2.Name = "lblIppanKingaku2x2"
        Me.lblIppanKingaku2x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku2x2.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku2x2.TabIndex = 895
        Me.lblIppanKingaku2x2.Text = "②"
        '
        'lblIppanKingaku2x1
        '
        appearance610.BorderColor = System.Drawing.Color.Black
        appearance610.TextHAlignAsString = "Center"
        appearance610.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku2x1.Appearance = appearance610
        Me.lblIppanKingaku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku2x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku2x1.JustifyFull = True
        Me.lblIppanKingaku2x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku2x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku2x1.Location = New System.Drawing.Point(5, 66)
        Me.lblIppanKingaku2x1.Name = "lblIppanKingaku2x1"
        Me.lblIppanKingaku2x1.Size = New System.Drawing.Size(180, 25)
        Me.lblIppanKingaku2x1.TabIndex = 894
        Me.lblIppanKingaku2x1.Text = "消費税額"
        '
        'lblBango1
        '
        appearance611.BorderColor = System.Drawing.Color.Black
        appearance611.TextHAlignAsString = "Center"
        appearance611.TextVAlignAsString = "Middle"
        Me.lblBango1.Appearance = appearance611
        Me.lblBango1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango1.Location = New System.Drawing.Point(384, 42)
        Me.lblBango1.Name = "lblBango1"
        Me.lblBango1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango1.Size = New System.Drawing.Size(25, 25)
        Me.lblBango1.TabIndex = 893
        Me.lblBango1.Text = "03"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BackSlash
        Me.JalnorexLine6.Location = New System.Drawing.Point(209, 42)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(200, 1)
        Me.JalnorexLine6.TabIndex = 892
        Me.JalnorexLine6.TabStop = False
        '
        'lblIppanKingaku1x2
        '
        appearance612.BorderColor = System.Drawing.Color.Black
        appearance612.TextHAlignAsString = "Center"
        appearance612.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku1x2.Appearance = appearance612
        Me.lblIppanKingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku1x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku1x2.Location = New System.Drawing.Point(184, 27)
        Me.lblIppanKingaku1x2.Name = "lblIppanKingaku1x2"
        Me.lblIppanKingaku1x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku1x2.Size = New System.Drawing.Size(25, 40)
        Me.lblIppanKingaku1x2.TabIndex = 890
        Me.lblIppanKingaku1x2.Text = "①"
        '
        'lblIppanKingaku1x1
        '
        appearance613.BorderColor = System.Drawing.Color.Black
        appearance613.TextHAlignAsString = "Center"
        appearance613.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku1x1.Appearance = appearance613
        Me.lblIppanKingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku1x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku1x1.JustifyFull = True
        Me.lblIppanKingaku1x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku1x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku1x1.Location = New System.Drawing.Point(5, 27)
        Me.lblIppanKingaku1x1.Name = "lblIppanKingaku1x1"
        Me.lblIppanKingaku1x1.Size = New System.Drawing.Size(180, 40)
        Me.lblIppanKingaku1x1.TabIndex = 866
        Me.lblIppanKingaku1x1.Text = "課税標準額"
        '
        'lblShohizeiKeisan
        '
        appearance614.BorderColor = System.Drawing.Color.Black
        appearance614.TextHAlignAsString = "Center"
        appearance614.TextVAlignAsString = "Middle"
        Me.lblShohizeiKeisan.Appearance = appearance614
        Me.lblShohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShohizeiKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeiKeisan.JustifyFull = True
        Me.lblShohizeiKeisan.JustifyPaddingLeft = 20
        Me.lblShohizeiKeisan.JustifyPaddingRight = 20
        Me.lblShohizeiKeisan.Location = New System.Drawing.Point(5, 3)
        Me.lblShohizeiKeisan.Name = "lblShohizeiKeisan"
        Me.lblShohizeiKeisan.Size = New System.Drawing.Size(404, 25)
        Me.lblShohizeiKeisan.TabIndex = 865
        Me.lblShohizeiKeisan.Text = "この申告書による消費税の税額の計算"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine4.Location = New System.Drawing.Point(208, 66)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine4.TabIndex = 1231
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine11.Location = New System.Drawing.Point(208, 222)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine11.TabIndex = 1237
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine10.Location = New System.Drawing.Point(208, 192)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine10.TabIndex = 1236
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine9.Location = New System.Drawing.Point(208, 168)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine9.TabIndex = 1235
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine8.Location = New System.Drawing.Point(208, 138)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine8.TabIndex = 1234
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine7.Location = New System.Drawing.Point(208, 114)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine7.TabIndex = 1233
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine5.Location = New System.Drawing.Point(208, 90)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine5.TabIndex = 1232
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine56.Location = New System.Drawing.Point(184, 616)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(25, 25)
        Me.JalnorexLine56.TabIndex = 1314
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine17.Location = New System.Drawing.Point(184, 640)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine17.TabIndex = 1315
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine20.Location = New System.Drawing.Point(184, 700)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine20.TabIndex = 1336
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine21.Location = New System.Drawing.Point(184, 730)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine21.TabIndex = 1337
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine33.Location = New System.Drawing.Point(208, 42)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine33.TabIndex = 1340
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine34.Location = New System.Drawing.Point(208, 252)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine34.TabIndex = 1341
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine35.Location = New System.Drawing.Point(208, 282)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine35.TabIndex = 1342
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(408, 762)
        Me.JalnorexLine22.TabIndex = 1338
        Me.JalnorexLine22.TabStop = False
        '
        'pnlLeft2
        '
        Me.pnlLeft2.Controls.Add(Me.lblIppanKingaku26x2)
        Me.pnlLeft2.Controls.Add(Me.lblBango25)
        Me.pnlLeft2.Controls.Add(Me.txtIppanKingaku26)
        Me.pnlLeft2.Controls.Add(Me.lblIppanKingaku26x1)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine23)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine24)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine48)
        Me.pnlLeft2.Location = New System.Drawing.Point(8, 1241)
        Me.pnlLeft2.Name = "pnlLeft2"
        Me.pnlLeft2.Size = New System.Drawing.Size(415, 39)
        Me.pnlLeft2.TabIndex = 84
        '
        'lblIppanKingaku26x2
        '
        Me.lblIppanKingaku26x2.BackColor = System.Drawing.Color.LightGray
        Me.lblIppanKingaku26x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku26x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku26x2.IsEllipse = True
        Me.lblIppanKingaku26x2.Location = New System.Drawing.Point(190, 13)
        Me.lblIppanKingaku26x2.Name = "lblIppanKingaku26x2"
        Me.lblIppanKingaku26x2.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku26x2.TabIndex = 1336
        Me.lblIppanKingaku26x2.TabStop = False
        Me.lblIppanKingaku26x2.Text = "26"
        Me.lblIppanKingaku26x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango25
        '
        appearance615.BorderColor = System.Drawing.Color.Black
        appearance615.TextHAlignAsString = "Center"
        appearance615.TextVAlignAsString = "Middle"
        Me.lblBango25.Appearance = appearance615
        Me.lblBango25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango25.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango25.Location = New System.Drawing.Point(384, 4)
        Me.lblBango25.Name = "lblBango25"
        Me.lblBango25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango25.Size = New System.Drawing.Size(25, 31)
        Me.lblBango25.TabIndex = 1241
        Me.lblBango25.Text = "60"
        '
        'txtIppanKingaku26
        '
        Me.txtIppanKingaku26.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku26.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtIppanKingaku26.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku26.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku26.Location = New System.Drawing.Point(216, 9)
        Me.txtIppanKingaku26.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku26.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku26.Name = "txtIppanKingaku26"
        Me.txtIppanKingaku26.ReadOnly = True
        Me.txtIppanKingaku26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DecrementValue, GrapeCity.Win.Input.KeyActions.DecrementValue, GrapeCity.Win.Input.KeyActions.DecrementValue, GrapeCity.Win.Input.KeyActions.DecrementValue, GrapeCity.Win.Input.KeyActions.NextItem, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtIppanKingaku26.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku26.TabIndex = 0
        Me.txtIppanKingaku26.TabStop = False
        Me.txtIppanKingaku26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtIppanKingaku26.Value = Nothing
        '
        'lblIppanKingaku26x1
        '
        appearance616.BorderColor = System.Drawing.Color.Black
        appearance616.TextHAlignAsString = "Center"
        appearance616.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku26x1.Appearance = appearance616
        Me.lblIppanKingaku26x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku26x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku26x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku26x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku26x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku26x1.Location = New System.Drawing.Point(5, 4)
        Me.lblIppanKingaku26x1.Name = "lblIppanKingaku26x1"
        Me.lblIppanKingaku26x1.Size = New System.Drawing.Size(180, 31)
        Me.lblIppanKingaku26x1.TabIndex = 1238
        Me.lblIppanKingaku26x1.Text = "消費税及び地方消費税の　合計(納付又は還付)税額"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine23.Location = New System.Drawing.Point(208, 4)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine23.TabIndex = 1242
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeft
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(3, 3)
        Me.JalnorexLine24.Name = "JalnorexLine24"
    End Sub

End Class
