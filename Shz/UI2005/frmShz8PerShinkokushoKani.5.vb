#Region " Imports "

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Windows.Forms

Imports GrapeCity.Win.WorkBook
Imports GrapeCity.Win.Input
Imports Infragistics.Win

#End Region

Partial Public Class frmShz8PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart11()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.lblKaniKingaku25x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKaniKingaku24x2
        '
        Me.lblKaniKingaku24x2.BackColor = System.Drawing.Color.LightGray
        Me.lblKaniKingaku24x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku24x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKaniKingaku24x2.IsEllipse = True
        Me.lblKaniKingaku24x2.Location = New System.Drawing.Point(190, 697)
        Me.lblKaniKingaku24x2.Name = "lblKaniKingaku24x2"
        Me.lblKaniKingaku24x2.Size = New System.Drawing.Size(14, 14)
        Me.lblKaniKingaku24x2.TabIndex = 1334
        Me.lblKaniKingaku24x2.TabStop = False
        Me.lblKaniKingaku24x2.Text = "24"
        Me.lblKaniKingaku24x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango24
        '
        Appearance139.BorderColor = System.Drawing.Color.Black
        Appearance139.TextHAlignAsString = "Center"
        Appearance139.TextVAlignAsString = "Middle"
        Me.lblBango24.Appearance = Appearance139
        Me.lblBango24.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango24.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango24.Location = New System.Drawing.Point(384, 718)
        Me.lblBango24.Name = "lblBango24"
        Me.lblBango24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango24.Size = New System.Drawing.Size(25, 31)
        Me.lblBango24.TabIndex = 1331
        Me.lblBango24.Text = "59"
        '
        'lblKaniKingaku25x1
        '
        Appearance91.BorderColor = System.Drawing.Color.Black
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku25x1.Appearance = Appearance91
        Me.lblKaniKingaku25x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku25x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku25x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku25x1.JustifyPaddingRight = 5
        Me.lblKaniKingaku25x1.Location = New System.Drawing.Point(79, 718)
        Me.lblKaniKingaku25x1.Name = "lblKaniKingaku25x1"
        Me.lblKaniKingaku25x1.Size = New System.Drawing.Size(106, 31)
        Me.lblKaniKingaku25x1.TabIndex = 1329
        Me.lblKaniKingaku25x1.Text = "差　引　納　付譲　渡　割　額"
        '
        'lblKaniKingaku24x1
        '
        Appearance92.BorderColor = System.Drawing.Color.Black
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku24x1.Appearance = Appearance92
        Me.lblKaniKingaku24x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku24x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku24x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku24x1.JustifyPaddingRight = 5
        Me.lblKaniKingaku24x1.Location = New System.Drawing.Point(79, 688)
        Me.lblKaniKingaku24x1.Name = "lblKaniKingaku24x1"
        Me.lblKaniKingaku24x1.Size = New System.Drawing.Size(106, 31)
        Me.lblKaniKingaku24x1.TabIndex = 1328
        Me.lblKaniKingaku24x1.Text = "既　　確　　定譲　渡　割　額"
        '
        'lblBango23
        '
        Appearance93.BorderColor = System.Drawing.Color.Black
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblBango23.Appearance = Appearance93
        Me.lblBango23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango23.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango23.Location = New System.Drawing.Point(384, 688)
        Me.lblBango23.Name = "lblBango23"
        Me.lblBango23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango23.Size = New System.Drawing.Size(25, 31)
        Me.lblBango23.TabIndex = 1326
        Me.lblBango23.Text = "58"
        '
        'txtKaniKingaku24
        '
        Me.txtKaniKingaku24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku24.ClearAction = GrapeCity.Win.Input.ClearAction.ColumnNull
        Me.txtKaniKingaku24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku24.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku24.Location = New System.Drawing.Point(216, 693)
        Me.txtKaniKingaku24.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku24.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku24.Name = "txtKaniKingaku24"
        Me.txtKaniKingaku24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku24.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku24.TabIndex = 23
        Me.txtKaniKingaku24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaniKingaku24.Value = Nothing
        '
        'lblShuseiShinkoku2
        '
        Appearance60.BorderColor = System.Drawing.Color.Black
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblShuseiShinkoku2.Appearance = Appearance60
        Me.lblShuseiShinkoku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuseiShinkoku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShuseiShinkoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiShinkoku2.JustifyPaddingLeft = 5
        Me.lblShuseiShinkoku2.JustifyPaddingRight = 5
        Me.lblShuseiShinkoku2.Location = New System.Drawing.Point(5, 688)
        Me.lblShuseiShinkoku2.Name = "lblShuseiShinkoku2"
        Me.lblShuseiShinkoku2.Size = New System.Drawing.Size(75, 61)
        Me.lblShuseiShinkoku2.TabIndex = 1323
        Me.lblShuseiShinkoku2.Text = "この申告書　が修正申告である場合"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle4
        Me.JalnorexLine19.Location = New System.Drawing.Point(208, 688)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine19.TabIndex = 1327
        Me.JalnorexLine19.TabStop = False
        '
        'lblKaniKingaku23x4
        '
        Me.lblKaniKingaku23x4.BackColor = System.Drawing.Color.LightGray
        Me.lblKaniKingaku23x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku23x4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKaniKingaku23x4.IsEllipse = True
        Me.lblKaniKingaku23x4.Location = New System.Drawing.Point(190, 667)
        Me.lblKaniKingaku23x4.Name = "lblKaniKingaku23x4"
        Me.lblKaniKingaku23x4.Size = New System.Drawing.Size(14, 14)
        Me.lblKaniKingaku23x4.TabIndex = 1320
        Me.lblKaniKingaku23x4.TabStop = False
        Me.lblKaniKingaku23x4.Text = "23"
        Me.lblKaniKingaku23x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango22
        '
        Appearance94.BorderColor = System.Drawing.Color.Black
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblBango22.Appearance = Appearance94
        Me.lblBango22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango22.Location = New System.Drawing.Point(384, 658)
        Me.lblBango22.Name = "lblBango22"
        Me.lblBango22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango22.Size = New System.Drawing.Size(25, 31)
        Me.lblBango22.TabIndex = 1317
        Me.lblBango22.Text = "57"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle4
        Me.JalnorexLine18.Location = New System.Drawing.Point(184, 658)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine18.TabIndex = 1321
        Me.JalnorexLine18.TabStop = False
        '
        'lblKaniKingaku22x4
        '
        Me.lblKaniKingaku22x4.BackColor = System.Drawing.Color.LightGray
        Me.lblKaniKingaku22x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku22x4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKaniKingaku22x4.IsEllipse = True
        Me.lblKaniKingaku22x4.Location = New System.Drawing.Point(190, 637)
        Me.lblKaniKingaku22x4.Name = "lblKaniKingaku22x4"
        Me.lblKaniKingaku22x4.Size = New System.Drawing.Size(14, 14)
        Me.lblKaniKingaku22x4.TabIndex = 1313
        Me.lblKaniKingaku22x4.TabStop = False
        Me.lblKaniKingaku22x4.Text = "22"
        Me.lblKaniKingaku22x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango21
        '
        Appearance95.BorderColor = System.Drawing.Color.Black
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblBango21.Appearance = Appearance95
        Me.lblBango21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango21.Location = New System.Drawing.Point(384, 628)
        Me.lblBango21.Name = "lblBango21"
        Me.lblBango21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango21.Size = New System.Drawing.Size(25, 31)
        Me.lblBango21.TabIndex = 1309
        Me.lblBango21.Text = "56"
        '
        'lblKaniKingaku21x2
        '
        Me.lblKaniKingaku21x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaniKingaku21x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku21x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKaniKingaku21x2.IsEllipse = True
        Me.lblKaniKingaku21x2.Location = New System.Drawing.Point(190, 609)
        Me.lblKaniKingaku21x2.Name = "lblKaniKingaku21x2"
        Me.lblKaniKingaku21x2.Size = New System.Drawing.Size(14, 14)
        Me.lblKaniKingaku21x2.TabIndex = 1306
        Me.lblKaniKingaku21x2.TabStop = False
        Me.lblKaniKingaku21x2.Text = "21"
        Me.lblKaniKingaku21x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango20
        '
        Appearance101.BorderColor = System.Drawing.Color.Black
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblBango20.Appearance = Appearance101
        Me.lblBango20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango20.Location = New System.Drawing.Point(384, 604)
        Me.lblBango20.Name = "lblBango20"
        Me.lblBango20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango20.Size = New System.Drawing.Size(25, 25)
        Me.lblBango20.TabIndex = 1303
        Me.lblBango20.Text = "55"
        '
        'lblKaniKingaku21x1
        '
        Appearance102.BorderColor = System.Drawing.Color.Black
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku21x1.Appearance = Appearance102
        Me.lblKaniKingaku21x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku21x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku21x1.JustifyFull = True
        Me.lblKaniKingaku21x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku21x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku21x1.Location = New System.Drawing.Point(5, 604)
        Me.lblKaniKingaku21x1.Name = "lblKaniKingaku21x1"
        Me.lblKaniKingaku21x1.Size = New System.Drawing.Size(180, 25)
        Me.lblKaniKingaku21x1.TabIndex = 1301
        Me.lblKaniKingaku21x1.Text = "中間納付譲渡割額"
        '
        'lblBango19
        '
        Appearance103.BorderColor = System.Drawing.Color.Black
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Middle"
        Me.lblBango19.Appearance = Appearance103
        Me.lblBango19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango19.Location = New System.Drawing.Point(384, 575)
        Me.lblBango19.Name = "lblBango19"
        Me.lblBango19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango19.Size = New System.Drawing.Size(25, 30)
        Me.lblBango19.TabIndex = 1298
        Me.lblBango19.Text = "54"
        '
        'lblKaniKingaku20x2
        '
        Appearance104.BorderColor = System.Drawing.Color.Black
        Appearance104.TextHAlignAsString = "Center"
        Appearance104.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku20x2.Appearance = Appearance104
        Me.lblKaniKingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku20x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku20x2.Location = New System.Drawing.Point(184, 575)
        Me.lblKaniKingaku20x2.Name = "lblKaniKingaku20x2"
        Me.lblKaniKingaku20x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku20x2.Size = New System.Drawing.Size(25, 30)
        Me.lblKaniKingaku20x2.TabIndex = 1297
        Me.lblKaniKingaku20x2.Text = "⑳"
        '
        'lblBango18
        '
        Appearance105.BorderColor = System.Drawing.Color.Black
        Appearance105.TextHAlignAsString = "Center"
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblBango18.Appearance = Appearance105
        Me.lblBango18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango18.Location = New System.Drawing.Point(384, 546)
        Me.lblBango18.Name = "lblBango18"
        Me.lblBango18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango18.Size = New System.Drawing.Size(25, 30)
        Me.lblBango18.TabIndex = 1295
        Me.lblBango18.Text = "53"
        '
        'txtKaniKingaku19
        '
        Me.txtKaniKingaku19.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku19.ClearAction = GrapeCity.Win.Input.ClearAction.ColumnNull
        Me.txtKaniKingaku19.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku19.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku19.Location = New System.Drawing.Point(216, 551)
        Me.txtKaniKingaku19.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku19.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku19.Name = "txtKaniKingaku19"
        Me.txtKaniKingaku19.ReadOnly = True
        Me.txtKaniKingaku19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku19.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku19.TabIndex = 18
        Me.txtKaniKingaku19.TabStop = False
        Me.txtKaniKingaku19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaniKingaku19.Value = Nothing
        '
        'lblKaniKingaku19x2
        '
        Appearance106.BorderColor = System.Drawing.Color.Black
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku19x2.Appearance = Appearance106
        Me.lblKaniKingaku19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku19x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku19x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku19x2.Location = New System.Drawing.Point(184, 546)
        Me.lblKaniKingaku19x2.Name = "lblKaniKingaku19x2"
        Me.lblKaniKingaku19x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku19x2.Size = New System.Drawing.Size(25, 30)
        Me.lblKaniKingaku19x2.TabIndex = 1293
        Me.lblKaniKingaku19x2.Text = "⑲"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle4
        Me.JalnorexLine16.Location = New System.Drawing.Point(208, 546)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine16.TabIndex = 1296
        Me.JalnorexLine16.TabStop = False
        '
        'lblKaniKingaku20x1
        '
        Appearance107.BorderColor = System.Drawing.Color.Black
        Appearance107.TextHAlignAsString = "Center"
        Appearance107.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku20x1.Appearance = Appearance107
        Me.lblKaniKingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku20x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku20x1.JustifyFull = True
        Me.lblKaniKingaku20x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku20x1.JustifyPaddingRight = 5
        Me.lblKaniKingaku20x1.Location = New System.Drawing.Point(27, 575)
        Me.lblKaniKingaku20x1.Name = "lblKaniKingaku20x1"
        Me.lblKaniKingaku20x1.Size = New System.Drawing.Size(158, 30)
        Me.lblKaniKingaku20x1.TabIndex = 1292
        Me.lblKaniKingaku20x1.Text = "納税額"
        '
        'lblKaniKingaku19x1
        '
        Appearance108.BorderColor = System.Drawing.Color.Black
        Appearance108.TextHAlignAsString = "Center"
        Appearance108.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku19x1.Appearance = Appearance108
        Me.lblKaniKingaku19x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku19x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku19x1.JustifyFull = True
        Me.lblKaniKingaku19x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku19x1.JustifyPaddingRight = 5
        Me.lblKaniKingaku19x1.Location = New System.Drawing.Point(27, 546)
        Me.lblKaniKingaku19x1.Name = "lblKaniKingaku19x1"
        Me.lblKaniKingaku19x1.Size = New System.Drawing.Size(158, 30)
        Me.lblKaniKingaku19x1.TabIndex = 1291
        Me.lblKaniKingaku19x1.Text = "還付額"
        '
        'lblJotoWarigaku
        '
        Appearance109.BorderColor = System.Drawing.Color.Black
        Appearance109.TextHAlignAsString = "Center"
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblJotoWarigaku.Appearance = Appearance109
        Me.lblJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.JustifyPaddingLeft = 5
        Me.lblJotoWarigaku.JustifyPaddingRight = 5
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(5, 546)
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        Me.lblJotoWarigaku.Size = New System.Drawing.Size(23, 59)
        Me.lblJotoWarigaku.TabIndex = 1290
        Me.lblJotoWarigaku.Text = "譲渡割額"
        '
        'lblBango17
        '
        Appearance110.BorderColor = System.Drawing.Color.Black
        Appearance110.TextHAlignAsString = "Center"
        Appearance110.TextVAlignAsString = "Middle"
        Me.lblBango17.Appearance = Appearance110
        Me.lblBango17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango17.Location = New System.Drawing.Point(384, 516)
        Me.lblBango17.Name = "lblBango17"
        Me.lblBango17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango17.Size = New System.Drawing.Size(25, 31)
        Me.lblBango17.TabIndex = 1287
        Me.lblBango17.Text = "52"
        '
        'lblKaniKingaku18x2
        '
        Appearance111.BorderColor = System.Drawing.Color.Black
        Appearance111.TextHAlignAsString = "Center"
        Appearance111.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku18x2.Appearance = Appearance111
        Me.lblKaniKingaku18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku18x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku18x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku18x2.Location = New System.Drawing.Point(184, 516)
        Me.lblKaniKingaku18x2.Name = "lblKaniKingaku18x2"
        Me.lblKaniKingaku18x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku18x2.Size = New System.Drawing.Size(25, 31)
        Me.lblKaniKingaku18x2.TabIndex = 1286
        Me.lblKaniKingaku18x2.Text = "⑱"
        '
        'lblBango16
        '
        Appearance112.BorderColor = System.Drawing.Color.Black
        Appearance112.TextHAlignAsString = "Center"
        Appearance112.TextVAlignAsString = "Middle"
        Me.lblBango16.Appearance = Appearance112
        Me.lblBango16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango16.Location = New System.Drawing.Point(384, 486)
        Me.lblBango16.Name = "lblBango16"
        Me.lblBango16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango16.Size = New System.Drawing.Size(25, 31)
        Me.lblBango16.TabIndex = 1284
        Me.lblBango16.Text = "51"
        '
        'lblKaniKingaku17x2
        '
        Appearance113.BorderColor = System.Drawing.Color.Black
        Appearance113.TextHAlignAsString = "Center"
        Appearance113.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku17x2.Appearance = Appearance113
        Me.lblKaniKingaku17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku17x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku17x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku17x2.Location = New System.Drawing.Point(184, 486)
        Me.lblKaniKingaku17x2.Name = "lblKaniKingaku17x2"
        Me.lblKaniKingaku17x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku17x2.Size = New System.Drawing.Size(25, 31)
        Me.lblKaniKingaku17x2.TabIndex = 1282
        Me.lblKaniKingaku17x2.Text = "⑰"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle4
        Me.JalnorexLine15.Location = New System.Drawing.Point(208, 486)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine15.TabIndex = 1285
        Me.JalnorexLine15.TabStop = False
        '
        'lblKaniKingaku18x1
        '
        Appearance114.BorderColor = System.Drawing.Color.Black
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku18x1.Appearance = Appearance114
        Me.lblKaniKingaku18x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku18x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku18x1.JustifyFull = True
        Me.lblKaniKingaku18x1.JustifyPaddingLeft = 1
        Me.lblKaniKingaku18x1.JustifyPaddingRight = 1
        Me.lblKaniKingaku18x1.Location = New System.Drawing.Point(79, 516)
        Me.lblKaniKingaku18x1.Name = "lblKaniKingaku18x1"
        Me.lblKaniKingaku18x1.Size = New System.Drawing.Size(106, 31)
        Me.lblKaniKingaku18x1.TabIndex = 1281
        Me.lblKaniKingaku18x1.Text = "差引税額"
        '
        'lblKaniKingaku17x1
        '
        Appearance115.BorderColor = System.Drawing.Color.Black
        Appearance115.TextHAlignAsString = "Center"
        Appearance115.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku17x1.Appearance = Appearance115
        Me.lblKaniKingaku17x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku17x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku17x1.JustifyFull = True
        Me.lblKaniKingaku17x1.JustifyPaddingLeft = 1
        Me.lblKaniKingaku17x1.JustifyPaddingRight = 1
        Me.lblKaniKingaku17x1.Location = New System.Drawing.Point(79, 486)
        Me.lblKaniKingaku17x1.Name = "lblKaniKingaku17x1"
        Me.lblKaniKingaku17x1.Size = New System.Drawing.Size(106, 31)
        Me.lblKaniKingaku17x1.TabIndex = 1280
        Me.lblKaniKingaku17x1.Text = "控除不足還付税額"
        '
        'lblChihoShohizeiKazeihyojun
        '
        Appearance116.BorderColor = System.Drawing.Color.Black
        Appearance116.TextHAlignAsString = "Center"
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKazeihyojun.Appearance = Appearance116
        Me.lblChihoShohizeiKazeihyojun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShohizeiKazeihyojun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoShohizeiKazeihyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizeiKazeihyojun.JustifyPaddingLeft = 5
        Me.lblChihoShohizeiKazeihyojun.JustifyPaddingRight = 5
        Me.lblChihoShohizeiKazeihyojun.Location = New System.Drawing.Point(5, 486)
        Me.lblChihoShohizeiKazeihyojun.Name = "lblChihoShohizeiKazeihyojun"
        Me.lblChihoShohizeiKazeihyojun.Size = New System.Drawing.Size(75, 61)
        Me.lblChihoShohizeiKazeihyojun.TabIndex = 1279
        Me.lblChihoShohizeiKazeihyojun.Text = "地方消費税の課税標準となる消費税　　　額"
        '
        'lblChihoShohizeiKeisan
        '
        Appearance117.BorderColor = System.Drawing.Color.Black
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKeisan.Appearance = Appearance117
        Me.lblChihoShohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShohizeiKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoShohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizeiKeisan.JustifyFull = True
        Me.lblChihoShohizeiKeisan.JustifyPaddingLeft = 20
        Me.lblChihoShohizeiKeisan.JustifyPaddingRight = 20
        Me.lblChihoShohizeiKeisan.Location = New System.Drawing.Point(5, 462)
        Me.lblChihoShohizeiKeisan.Name = "lblChihoShohizeiKeisan"
        Me.lblChihoShohizeiKeisan.Size = New System.Drawing.Size(404, 25)
        Me.lblChihoShohizeiKeisan.TabIndex = 1278
        Me.lblChihoShohizeiKeisan.Text = "この申告書による地方消費税の税額の計算"
        '
        'lblKaniKingaku16x2
        '
        Appearance118.BorderColor = System.Drawing.Color.Black
        Appearance118.TextHAlignAsString = "Center"
        Appearance118.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku16x2.Appearance = Appearance118
        Me.lblKaniKingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku16x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku16x2.Location = New System.Drawing.Point(184, 438)
        Me.lblKaniKingaku16x2.Name = "lblKaniKingaku16x2"
        Me.lblKaniKingaku16x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku16x2.Size = New System.Drawing.Size(25, 25)
        Me.lblKaniKingaku16x2.TabIndex = 1274
        Me.lblKaniKingaku16x2.Text = "⑯"
    End Sub

End Class
