Imports Common.UI
Imports Common.UI.Document
Imports Common.UI.Document.ShzMainm
Imports GrapeCity.Win.WorkBook
Imports Infragistics.Win.UltraWinTree
Imports Common.Data.ShzGoods
Imports Common.Data.ShzMainmGoods
Imports Common.Data.ShzMainmRecent
Partial Public Class frmShzVR060KazeiJigyo
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim Appearance250 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance251 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance252 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance253 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance254 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance255 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance256 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance257 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance258 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance259 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance260 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance262 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance263 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance264 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance265 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance266 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance267 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblJigyoKazei3x2
        '
        Me.lblJigyoKazei3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei3x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei3x2.Location = New System.Drawing.Point(152, 134)
        Me.lblJigyoKazei3x2.Name = "lblJigyoKazei3x2"
        Me.lblJigyoKazei3x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei3x2.TabIndex = 940
        Me.lblJigyoKazei3x2.Text = "③"
        '
        'lblJigyoKazei2x2
        '
        Appearance250.TextHAlignAsString = "Center"
        Appearance250.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei2x2.Appearance = Appearance250
        Me.lblJigyoKazei2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei2x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei2x2.Location = New System.Drawing.Point(152, 93)
        Me.lblJigyoKazei2x2.Name = "lblJigyoKazei2x2"
        Me.lblJigyoKazei2x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei2x2.TabIndex = 939
        Me.lblJigyoKazei2x2.Text = "②"
        '
        'lblJigyoKazei6x1
        '
        Appearance251.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance251.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei6x1.Appearance = Appearance251
        Me.lblJigyoKazei6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei6x1.JustifyFull = True
        Me.lblJigyoKazei6x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei6x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei6x1.Location = New System.Drawing.Point(28, 257)
        Me.lblJigyoKazei6x1.Name = "lblJigyoKazei6x1"
        Me.lblJigyoKazei6x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei6x1.TabIndex = 938
        Me.lblJigyoKazei6x1.Text = "差引原価"
        '
        'lblJigyoKazei5x1
        '
        Appearance252.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance252.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei5x1.Appearance = Appearance252
        Me.lblJigyoKazei5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei5x1.JustifyFull = True
        Me.lblJigyoKazei5x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei5x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei5x1.Location = New System.Drawing.Point(28, 216)
        Me.lblJigyoKazei5x1.Name = "lblJigyoKazei5x1"
        Me.lblJigyoKazei5x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei5x1.TabIndex = 937
        Me.lblJigyoKazei5x1.Text = "期末商品棚卸高"
        '
        'lblJigyoKazei4x1
        '
        Appearance253.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance253.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei4x1.Appearance = Appearance253
        Me.lblJigyoKazei4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei4x1.JustifyFull = True
        Me.lblJigyoKazei4x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei4x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei4x1.Location = New System.Drawing.Point(28, 175)
        Me.lblJigyoKazei4x1.Name = "lblJigyoKazei4x1"
        Me.lblJigyoKazei4x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei4x1.TabIndex = 936
        Me.lblJigyoKazei4x1.Text = "小計"
        '
        'lblJigyoKazei3x1
        '
        Appearance254.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance254.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei3x1.Appearance = Appearance254
        Me.lblJigyoKazei3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei3x1.JustifyFull = True
        Me.lblJigyoKazei3x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei3x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei3x1.Location = New System.Drawing.Point(28, 134)
        Me.lblJigyoKazei3x1.Name = "lblJigyoKazei3x1"
        Me.lblJigyoKazei3x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei3x1.TabIndex = 935
        Me.lblJigyoKazei3x1.Text = "仕入金額"
        '
        'lblJigyoKazei2x1
        '
        Appearance255.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance255.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei2x1.Appearance = Appearance255
        Me.lblJigyoKazei2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei2x1.JustifyFull = True
        Me.lblJigyoKazei2x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei2x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei2x1.Location = New System.Drawing.Point(28, 93)
        Me.lblJigyoKazei2x1.Name = "lblJigyoKazei2x1"
        Me.lblJigyoKazei2x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei2x1.TabIndex = 900
        Me.lblJigyoKazei2x1.Text = "期首商品棚卸高"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine17.Location = New System.Drawing.Point(27, 256)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine17.TabIndex = 933
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine4.Location = New System.Drawing.Point(27, 215)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(290, 1)
        Me.JalnorexLine4.TabIndex = 932
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine3.Location = New System.Drawing.Point(27, 174)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(432, 1)
        Me.JalnorexLine3.TabIndex = 931
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine2.Location = New System.Drawing.Point(27, 133)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(432, 1)
        Me.JalnorexLine2.TabIndex = 930
        Me.JalnorexLine2.TabStop = False
        '
        'lblInput2Gx1
        '
        Appearance256.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Gx1.Appearance = Appearance256
        Me.lblInput2Gx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.lblInput2Gx1.JustifyFull = True
        Me.lblInput2Gx1.Location = New System.Drawing.Point(1035, 41)
        Me.lblInput2Gx1.Name = "lblInput2Gx1"
        Me.lblInput2Gx1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput2Gx1.TabIndex = 927
        Me.lblInput2Gx1.Text = "経過措置(8割控除)の"
        '
        'lblInput2Ex1
        '
        Appearance257.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Ex1.Appearance = Appearance257
        Me.lblInput2Ex1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.lblInput2Ex1.JustifyFull = True
        Me.lblInput2Ex1.Location = New System.Drawing.Point(748, 41)
        Me.lblInput2Ex1.Name = "lblInput2Ex1"
        Me.lblInput2Ex1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput2Ex1.TabIndex = 927
        Me.lblInput2Ex1.Text = "経過措置(8割控除)の"
        '
        'lblInput2Dx1
        '
        Appearance258.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance258.TextHAlignAsString = "Center"
        Appearance258.TextVAlignAsString = "Bottom"
        Me.lblInput2Dx1.Appearance = Appearance258
        Me.lblInput2Dx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Dx1.JustifyFull = True
        Me.lblInput2Dx1.JustifyPaddingLeft = 17
        Me.lblInput2Dx1.JustifyPaddingRight = 17
        Me.lblInput2Dx1.Location = New System.Drawing.Point(605, 43)
        Me.lblInput2Dx1.Name = "lblInput2Dx1"
        Me.lblInput2Dx1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput2Dx1.TabIndex = 925
        Me.lblInput2Dx1.Text = "課税仕入高"
        '
        'lblInput2Dx2
        '
        Appearance259.TextHAlignAsString = "Center"
        Appearance259.TextVAlignAsString = "Middle"
        Me.lblInput2Dx2.Appearance = Appearance259
        Me.lblInput2Dx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Dx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Dx2.Location = New System.Drawing.Point(605, 73)
        Me.lblInput2Dx2.Name = "lblInput2Dx2"
        Me.lblInput2Dx2.Size = New System.Drawing.Size(137, 17)
        Me.lblInput2Dx2.TabIndex = 924
        Me.lblInput2Dx2.Text = "Ｄ"
        '
        'lblInput2Cx1
        '
        Appearance260.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance260.TextHAlignAsString = "Center"
        Appearance260.TextVAlignAsString = "Middle"
        Me.lblInput2Cx1.Appearance = Appearance260
        Me.lblInput2Cx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Cx1.Location = New System.Drawing.Point(460, 23)
        Me.lblInput2Cx1.Name = "lblInput2Cx1"
        Me.lblInput2Cx1.Size = New System.Drawing.Size(142, 19)
        Me.lblInput2Cx1.TabIndex = 923
        Me.lblInput2Cx1.Text = "課税取引金額"
        '
        'lblInput2Bx3
        '
        Appearance262.TextHAlignAsString = "Center"
        Appearance262.TextVAlignAsString = "Bottom"
        Me.lblInput2Bx3.Appearance = Appearance262
        Me.lblInput2Bx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Bx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Bx3.Location = New System.Drawing.Point(317, 74)
        Me.lblInput2Bx3.Name = "lblInput2Bx3"
        Me.lblInput2Bx3.Size = New System.Drawing.Size(141, 17)
        Me.lblInput2Bx3.TabIndex = 918
        Me.lblInput2Bx3.Text = "Ｂ"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 91)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1176, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 92)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1032, 1)
        Me.JalnorexLine16.TabIndex = 910
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine103.Location = New System.Drawing.Point(1032, 33)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(1, 1418)
        Me.JalnorexLine103.TabIndex = 904
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(745, 33)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 1418)
        Me.JalnorexLine15.TabIndex = 904
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(603, 10)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 1442)
        Me.JalnorexLine14.TabIndex = 903
        Me.JalnorexLine14.TabStop = False
        '
        'txtJigyoKazeiName25
        '
        Me.txtJigyoKazeiName25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName25.HighlightText = True
        Me.txtJigyoKazeiName25.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName25.Location = New System.Drawing.Point(30, 1046)
        Me.txtJigyoKazeiName25.MaxLength = 16
        Me.txtJigyoKazeiName25.Name = "txtJigyoKazeiName25"
        Me.txtJigyoKazeiName25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazeiName25.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName25.TabIndex = 97
        Me.txtJigyoKazeiName25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(27, 92)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 206)
        Me.JalnorexLine12.TabIndex = 899
        Me.JalnorexLine12.TabStop = False
        '
        'lblUriageGenka
        '
        Me.lblUriageGenka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriageGenka.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUriageGenka.IsVertical = True
        Me.lblUriageGenka.Location = New System.Drawing.Point(4, 95)
        Me.lblUriageGenka.Name = "lblUriageGenka"
        Me.lblUriageGenka.Size = New System.Drawing.Size(23, 199)
        Me.lblUriageGenka.TabIndex = 898
        Me.lblUriageGenka.TabStop = False
        Me.lblUriageGenka.Text = "売上原価"
        Me.lblUriageGenka.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine8.LineWidth = 2
        Me.JalnorexLine8.Location = New System.Drawing.Point(2, 1450)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1176, 2)
        Me.JalnorexLine8.TabIndex = 71
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.LineWidth = 2
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(2, 1452)
        Me.JalnorexLine6.TabIndex = 69
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(151, 93)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 1359)
        Me.JalnorexLine9.TabIndex = 72
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(173, 2)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 1450)
        Me.JalnorexLine10.TabIndex = 74
        Me.JalnorexLine10.TabStop = False
        '
        'lblInput2keigen10per
        '
        Appearance263.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance263.TextHAlignAsString = "Center"
        Appearance263.TextVAlignAsString = "Bottom"
        Me.lblInput2keigen10per.Appearance = Appearance263
        Me.lblInput2keigen10per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2keigen10per.JustifyFull = True
        Me.lblInput2keigen10per.JustifyPaddingLeft = 30
        Me.lblInput2keigen10per.JustifyPaddingRight = 30
        Me.lblInput2keigen10per.Location = New System.Drawing.Point(890, 11)
        Me.lblInput2keigen10per.Name = "lblInput2keigen10per"
        Me.lblInput2keigen10per.Size = New System.Drawing.Size(285, 18)
        Me.lblInput2keigen10per.TabIndex = 1255
        Me.lblInput2keigen10per.Text = "うち標準税率7.8%適用分"
        '
        'lblInput2keigen8per
        '
        Appearance264.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance264.TextHAlignAsString = "Center"
        Appearance264.TextVAlignAsString = "Bottom"
        Me.lblInput2keigen8per.Appearance = Appearance264
        Me.lblInput2keigen8per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2keigen8per.JustifyFull = True
        Me.lblInput2keigen8per.JustifyPaddingLeft = 30
        Me.lblInput2keigen8per.JustifyPaddingRight = 30
        Me.lblInput2keigen8per.Location = New System.Drawing.Point(604, 11)
        Me.lblInput2keigen8per.Name = "lblInput2keigen8per"
        Me.lblInput2keigen8per.Size = New System.Drawing.Size(285, 18)
        Me.lblInput2keigen8per.TabIndex = 1254
        Me.lblInput2keigen8per.Text = "うち軽減税率6.24%適用分"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Flame
        Me.JalnorexLine31.Location = New System.Drawing.Point(1033, 915)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine31.TabIndex = 1287
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Flame
        Me.JalnorexLine32.Location = New System.Drawing.Point(1033, 997)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine32.TabIndex = 1288
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Renkaku
        Me.JalnorexLine99.Location = New System.Drawing.Point(462, 137)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(713, 34)
        Me.JalnorexLine99.TabIndex = 2019
        Me.JalnorexLine99.TabStop = False
        '
        'JalnorexLine109
        '
        Me.JalnorexLine109.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Renkaku
        Me.JalnorexLine109.Location = New System.Drawing.Point(459, 133)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(720, 42)
        Me.JalnorexLine109.TabIndex = 2020
        Me.JalnorexLine109.TabStop = False
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Renkaku
        Me.JalnorexLine110.Location = New System.Drawing.Point(462, 1329)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(713, 34)
        Me.JalnorexLine110.TabIndex = 2021
        Me.JalnorexLine110.TabStop = False
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Renkaku
        Me.JalnorexLine111.Location = New System.Drawing.Point(459, 1325)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(719, 42)
        Me.JalnorexLine111.TabIndex = 2022
        Me.JalnorexLine111.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Flame
        Me.JalnorexLine26.Location = New System.Drawing.Point(746, 173)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(142, 331)
        Me.JalnorexLine26.TabIndex = 958
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Flame
        Me.JalnorexLine25.Location = New System.Drawing.Point(604, 173)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(141, 331)
        Me.JalnorexLine25.TabIndex = 957
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 339)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1178, 1)
        Me.JalnorexLine35.TabIndex = 1262
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine43.Location = New System.Drawing.Point(27, 463)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine43.TabIndex = 981
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine42.Location = New System.Drawing.Point(27, 422)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine42.TabIndex = 980
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine41.Location = New System.Drawing.Point(27, 381)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine41.TabIndex = 978
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Flame
        Me.JalnorexLine28.Location = New System.Drawing.Point(1032, 175)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(144, 164)
        Me.JalnorexLine28.TabIndex = 1279
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine90.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Flame
        Me.JalnorexLine90.Location = New System.Drawing.Point(888, 174)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(144, 165)
        Me.JalnorexLine90.TabIndex = 1208
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Flame
        Me.JalnorexLine68.Location = New System.Drawing.Point(603, 832)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(142, 205)
        Me.JalnorexLine68.TabIndex = 1100
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Flame
        Me.JalnorexLine69.Location = New System.Drawing.Point(745, 832)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(143, 205)
        Me.JalnorexLine69.TabIndex = 1101
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine65.Location = New System.Drawing.Point(27, 996)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine65.TabIndex = 1084
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine64.Location = New System.Drawing.Point(27, 955)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine64.TabIndex = 1083
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine63.Location = New System.Drawing.Point(27, 914)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine63.TabIndex = 1082
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine53.Location = New System.Drawing.Point(27, 873)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine53.TabIndex = 991
        Me.JalnorexLine53.TabStop = False
        '
        'lblJigyoShotoku
        '
        Appearance265.TextHAlignAsString = "Center"
        Appearance265.TextVAlignAsString = "Middle"
        Me.lblJigyoShotoku.Appearance = Appearance265
        Me.lblJigyoShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku.Location = New System.Drawing.Point(4, 47)
        Me.lblJigyoShotoku.Name = "lblJigyoShotoku"
        Me.lblJigyoShotoku.Size = New System.Drawing.Size(129, 19)
        Me.lblJigyoShotoku.TabIndex = 70
        Me.lblJigyoShotoku.Text = "（事業所得用）"
        '
        'lblTitle1
        '
        Appearance266.TextHAlignAsString = "Center"
        Appearance266.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance266
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(352, 28)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(145, 17)
        Me.lblTitle1.TabIndex = 69
        Me.lblTitle1.Text = "課税取引金額計算表"
        '
        'lblTitle2
        '
        Appearance267.TextHAlignAsString = "Center"
        Appearance267.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance267
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.JustifyFull = True
        Me.lblTitle2.Location = New System.Drawing.Point(22, 27)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(74, 21)
        Me.lblTitle2.TabIndex = 71
        Me.lblTitle2.Text = "表イ―1"
        '
        'pnlInput1
        '
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.JalnorexLine194)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine87)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine88)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine72)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine71)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine37)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine38)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine36)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine192)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine34)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine105)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine196)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine108)
        Me.pnlInput1.Controls.Add(Me.lblYenG)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine190)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine117)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine106)
        Me.pnlInput1.Controls.Add(Me.lblYenE)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine104)
        Me.pnlInput1.Controls.Add(Me.lblInput1Gx1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine101)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine102)
        Me.pnlInput1.Controls.Add(Me.lblInput1Ax2)
        Me.pnlInput1.Controls.Add(Me.lblInput1Ax1)
        Me.pnlInput1.Controls.Add(Me.lblInput1Kamoku)
        Me.pnlInput1.Controls.Add(Me.lblInput1Cx2)
        Me.pnlInput1.Controls.Add(Me.lblInput1Cx3)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine107)
        Me.pnlInput1.Controls.Add(Me.lblInput1Bx2)
        Me.pnlInput1.Controls.Add(Me.lblInput1Fx2)
        Me.pnlInput1.Controls.Add(Me.txtJigyoKazei1F)
        Me.pnlInput1.Controls.Add(Me.lblInput1Fx3)
        Me.pnlInput1.Controls.Add(Me.lblInput1Fx1)
        Me.pnlInput1.Controls.Add(Me.lblYenF)
        Me.pnlInput1.Controls.Add(Me.lblInput1Dx2)
        Me.pnlInput1.Controls.Add(Me.txtJigyoKazei1D)
        Me.pnlInput1.Controls.Add(Me.txtJigyoKazei1C)
        Me.pnlInput1.Controls.Add(Me.txtJigyoKazei1B)
        Me.pnlInput1.Controls.Add(Me.txtJigyoKazei1A)
        Me.pnlInput1.Controls.Add(Me.lblInput1Ex1)
        Me.pnlInput1.Controls.Add(Me.lblInput1Dx1)
        Me.pnlInput1.Controls.Add(Me.lblInput1Dx3)
        Me.pnlInput1.Controls.Add(Me.lblInput1Cx1)
        Me.pnlInput1.Controls.Add(Me.lblInput1Bx3)
        Me.pnlInput1.Controls.Add(Me.lblYenD)
        Me.pnlInput1.Controls.Add(Me.lblYenC)
        Me.pnlInput1.Controls.Add(Me.lblYenB)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine188)
        Me.pnlInput1.Controls.Add(Me.lblYenA)
        Me.pnlInput1.Controls.Add(Me.lblJigyoKazei1x2)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine191)
        Me.pnlInput1.Controls.Add(Me.lblJigyoKazei1x3)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine197)
        Me.pnlInput1.Controls.Add(Me.lblJigyoKazei1x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine198)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine199)
        Me.pnlInput1.Controls.Add(Me.lblInput1Bx1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine85)
        Me.pnlInput1.Location = New System.Drawing.Point(0, 0)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(1178, 115)
        Me.pnlInput1.TabIndex = 1
        '
        'JalnorexLine194
        '
        Me.JalnorexLine194.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
    End Sub

End Class
