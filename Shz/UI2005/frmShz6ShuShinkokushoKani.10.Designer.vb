Partial Class frmShz6ShuShinkokushoKani
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '**********************************
        '* JalnorexLine36
        '**********************************
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine36.Location = New System.Drawing.Point(208, 306)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine36.TabIndex = 1343
        Me.JalnorexLine36.TabStop = False

        '**********************************
        '* txtKaniKingaku1
        '**********************************
        Me.txtKaniKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKaniKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku1.Location = New System.Drawing.Point(216, 44)
        Me.txtKaniKingaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku1.Name = "txtKaniKingaku1"
        Me.txtKaniKingaku1.ReadOnly = True
        Me.txtKaniKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku1.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku1.TabIndex = 0
        Me.txtKaniKingaku1.Value = Nothing

        '**********************************
        '* JalnorexLine30
        '**********************************
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine30.Location = New System.Drawing.Point(384, 192)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine30.TabIndex = 1281
        Me.JalnorexLine30.TabStop = False

        '**********************************
        '* lblKaniKingaku25x2
        '**********************************
        Me.lblKaniKingaku25x2.BackColor = System.Drawing.Color.LightGray
        Me.lblKaniKingaku25x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku25x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKaniKingaku25x2.IsEllipse = True
        Me.lblKaniKingaku25x2.Location = New System.Drawing.Point(190, 727)
        Me.lblKaniKingaku25x2.Name = "lblKaniKingaku25x2"
        Me.lblKaniKingaku25x2.Size = New System.Drawing.Size(14, 14)
        Me.lblKaniKingaku25x2.TabIndex = 1335
        Me.lblKaniKingaku25x2.TabStop = False
        Me.lblKaniKingaku25x2.Text = "25"
        Me.lblKaniKingaku25x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '**********************************
        '* lblKaniKingaku24x2
        '**********************************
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

        '**********************************
        '* lblBango24
        '**********************************
        Appearance38.BorderColor = System.Drawing.Color.Black
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblBango24.Appearance = Appearance38
        Me.lblBango24.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango24.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango24.Location = New System.Drawing.Point(384, 718)
        Me.lblBango24.Name = "lblBango24"
        Me.lblBango24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango24.Size = New System.Drawing.Size(25, 31)
        Me.lblBango24.TabIndex = 1331
        Me.lblBango24.Text = "59"

        '**********************************
        '* lblKaniKingaku25x1
        '**********************************
        Appearance40.BorderColor = System.Drawing.Color.Black
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku25x1.Appearance = Appearance40
        Me.lblKaniKingaku25x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku25x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku25x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku25x1.JustifyPaddingRight = 5
        Me.lblKaniKingaku25x1.Location = New System.Drawing.Point(79, 718)
        Me.lblKaniKingaku25x1.Name = "lblKaniKingaku25x1"
        Me.lblKaniKingaku25x1.Size = New System.Drawing.Size(106, 31)
        Me.lblKaniKingaku25x1.TabIndex = 1329
        Me.lblKaniKingaku25x1.Text = "差" & Global.Microsoft.VisualBasic.ChrW(12288) & "引" & Global.Microsoft.VisualBasic.ChrW(12288) & "納" & Global.Microsoft.VisualBasic.ChrW(12288) & "付譲" & Global.Microsoft.VisualBasic.ChrW(12288) & "渡" & Global.Microsoft.VisualBasic.ChrW(12288) & "割" & Global.Microsoft.VisualBasic.ChrW(12288) & "額"

        '**********************************
        '* lblKaniKingaku24x1
        '**********************************
        Appearance42.BorderColor = System.Drawing.Color.Black
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku24x1.Appearance = Appearance42
        Me.lblKaniKingaku24x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku24x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku24x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku24x1.JustifyPaddingRight = 5
        Me.lblKaniKingaku24x1.Location = New System.Drawing.Point(79, 688)
        Me.lblKaniKingaku24x1.Name = "lblKaniKingaku24x1"
        Me.lblKaniKingaku24x1.Size = New System.Drawing.Size(106, 31)
        Me.lblKaniKingaku24x1.TabIndex = 1328
        Me.lblKaniKingaku24x1.Text = "既" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "確" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "定譲" & Global.Microsoft.VisualBasic.ChrW(12288) & "渡" & Global.Microsoft.VisualBasic.ChrW(12288) & "割" & Global.Microsoft.VisualBasic.ChrW(12288) & "額"

        '**********************************
        '* lblBango23
        '**********************************
        Appearance44.BorderColor = System.Drawing.Color.Black
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblBango23.Appearance = Appearance44
        Me.lblBango23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango23.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango23.Location = New System.Drawing.Point(384, 688)
        Me.lblBango23.Name = "lblBango23"
        Me.lblBango23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango23.Size = New System.Drawing.Size(25, 31)
        Me.lblBango23.TabIndex = 1326
        Me.lblBango23.Text = "58"

        '**********************************
        '* txtKaniKingaku24
        '**********************************
        Me.txtKaniKingaku24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku24.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKaniKingaku24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku24.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku24.Location = New System.Drawing.Point(216, 693)
        Me.txtKaniKingaku24.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku24.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku24.Name = "txtKaniKingaku24"
        Me.txtKaniKingaku24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku24.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku24.TabIndex = 23
        Me.txtKaniKingaku24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtKaniKingaku24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Near
        Me.txtKaniKingaku24.Value = Nothing

        '**********************************
        '* lblShuseiShinkoku2
        '**********************************
        Appearance46.BorderColor = System.Drawing.Color.Black
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblShuseiShinkoku2.Appearance = Appearance46
        Me.lblShuseiShinkoku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuseiShinkoku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShuseiShinkoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiShinkoku2.JustifyPaddingLeft = 5
        Me.lblShuseiShinkoku2.JustifyPaddingRight = 5
        Me.lblShuseiShinkoku2.Location = New System.Drawing.Point(5, 688)
        Me.lblShuseiShinkoku2.Name = "lblShuseiShinkoku2"
        Me.lblShuseiShinkoku2.Size = New System.Drawing.Size(75, 61)
        Me.lblShuseiShinkoku2.TabIndex = 1323
        Me.lblShuseiShinkoku2.Text = "この申告書" & Global.Microsoft.VisualBasic.ChrW(12288) & "が修正申告である場合"

        '**********************************
        '* JalnorexLine19
        '**********************************
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine19.Location = New System.Drawing.Point(208, 688)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine19.TabIndex = 1327
        Me.JalnorexLine19.TabStop = False

        '**********************************
        '* lblKaniKingaku23x4
        '**********************************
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

        '**********************************
        '* lblBango22
        '**********************************
        Appearance48.BorderColor = System.Drawing.Color.Black
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblBango22.Appearance = Appearance48
        Me.lblBango22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango22.Location = New System.Drawing.Point(384, 658)
        Me.lblBango22.Name = "lblBango22"
        Me.lblBango22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango22.Size = New System.Drawing.Size(25, 31)
        Me.lblBango22.TabIndex = 1317
        Me.lblBango22.Text = "57"

        '**********************************
        '* JalnorexLine18
        '**********************************
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine18.Location = New System.Drawing.Point(184, 658)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine18.TabIndex = 1321
        Me.JalnorexLine18.TabStop = False

        '**********************************
        '* lblKaniKingaku22x4
        '**********************************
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

        '**********************************
        '* lblBango21
        '**********************************
        Appearance50.BorderColor = System.Drawing.Color.Black
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblBango21.Appearance = Appearance50
        Me.lblBango21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango21.Location = New System.Drawing.Point(384, 628)
        Me.lblBango21.Name = "lblBango21"
        Me.lblBango21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango21.Size = New System.Drawing.Size(25, 31)
        Me.lblBango21.TabIndex = 1309
        Me.lblBango21.Text = "56"

        '**********************************
        '* lblKaniKingaku21x2
        '**********************************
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

        '**********************************
        '* lblBango20
        '**********************************
        Appearance52.BorderColor = System.Drawing.Color.Black
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblBango20.Appearance = Appearance52
        Me.lblBango20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango20.Location = New System.Drawing.Point(384, 604)
        Me.lblBango20.Name = "lblBango20"
        Me.lblBango20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango20.Size = New System.Drawing.Size(25, 25)
        Me.lblBango20.TabIndex = 1303
        Me.lblBango20.Text = "55"

        '**********************************
        '* lblKaniKingaku21x1
        '**********************************
        Appearance54.BorderColor = System.Drawing.Color.Black
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku21x1.Appearance = Appearance54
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

        '**********************************
        '* lblBango19
        '**********************************
        Appearance56.BorderColor = System.Drawing.Color.Black
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblBango19.Appearance = Appearance56
        Me.lblBango19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango19.Location = New System.Drawing.Point(384, 575)
        Me.lblBango19.Name = "lblBango19"
        Me.lblBango19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango19.Size = New System.Drawing.Size(25, 30)
        Me.lblBango19.TabIndex = 1298
        Me.lblBango19.Text = "54"

        '**********************************
        '* lblKaniKingaku20x2
        '**********************************
        Appearance58.BorderColor = System.Drawing.Color.Black
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku20x2.Appearance = Appearance58
        Me.lblKaniKingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku20x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku20x2.Location = New System.Drawing.Point(184, 575)
        Me.lblKaniKingaku20x2.Name = "lblKaniKingaku20x2"
        Me.lblKaniKingaku20x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku20x2.Size = New System.Drawing.Size(25, 30)
        Me.lblKaniKingaku20x2.TabIndex = 1297
        Me.lblKaniKingaku20x2.Text = "⑳"

        '**********************************
        '* lblBango18
        '**********************************
        Appearance60.BorderColor = System.Drawing.Color.Black
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblBango18.Appearance = Appearance60
        Me.lblBango18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango18.Location = New System.Drawing.Point(384, 546)
        Me.lblBango18.Name = "lblBango18"
        Me.lblBango18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango18.Size = New System.Drawing.Size(25, 30)
        Me.lblBango18.TabIndex = 1295
        Me.lblBango18.Text = "53"

        '**********************************
        '* txtKaniKingaku19
        '**********************************
        Me.txtKaniKingaku19.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku19.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKaniKingaku19.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku19.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku19.Location = New System.Drawing.Point(216, 551)
        Me.txtKaniKingaku19.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku19.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku19.Name = "txtKaniKingaku19"
        Me.txtKaniKingaku19.ReadOnly = True
        Me.txtKaniKingaku19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku19.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku19.TabIndex = 18
        Me.txtKaniKingaku19.TabStop = False
        Me.txtKaniKingaku19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtKaniKingaku19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Near
        Me.txtKaniKingaku19.Value = Nothing

        '**********************************
        '* lblKaniKingaku19x2
        '**********************************
        Appearance62.BorderColor = System.Drawing.Color.Black
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku19x2.Appearance = Appearance62
        Me.lblKaniKingaku19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku19x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku19x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku19x2.Location = New System.Drawing.Point(184, 546)
        Me.lblKaniKingaku19x2.Name = "lblKaniKingaku19x2"
        Me.lblKaniKingaku19x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku19x2.Size = New System.Drawing.Size(25, 30)
        Me.lblKaniKingaku19x2.TabIndex = 1293
        Me.lblKaniKingaku19x2.Text = "⑲"

        '**********************************
        '* JalnorexLine16
        '**********************************
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine16.Location = New System.Drawing.Point(208, 546)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine16.TabIndex = 1296
        Me.JalnorexLine16.TabStop = False

        '**********************************
        '* lblKaniKingaku20x1
        '**********************************
        Appearance64.BorderColor = System.Drawing.Color.Black
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku20x1.Appearance = Appearance64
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

        '**********************************
        '* lblKaniKingaku19x1
        '**********************************
        Appearance66.BorderColor = System.Drawing.Color.Black
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku19x1.Appearance = Appearance66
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

        '**********************************
        '* lblJotoWarigaku
        '**********************************
        Appearance34.BorderColor = System.Drawing.Color.Black
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblJotoWarigaku.Appearance = Appearance34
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

        '**********************************
        '* lblBango17
        '**********************************
        Appearance68.BorderColor = System.Drawing.Color.Black
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblBango17.Appearance = Appearance68
        Me.lblBango17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango17.Location = New System.Drawing.Point(384, 516)
        Me.lblBango17.Name = "lblBango17"
        Me.lblBango17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango17.Size = New System.Drawing.Size(25, 31)
        Me.lblBango17.TabIndex = 1287
        Me.lblBango17.Text = "52"

        '**********************************
        '* lblKaniKingaku18x2
        '**********************************
        Appearance70.BorderColor = System.Drawing.Color.Black
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku18x2.Appearance = Appearance70
        Me.lblKaniKingaku18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku18x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku18x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku18x2.Location = New System.Drawing.Point(184, 516)
        Me.lblKaniKingaku18x2.Name = "lblKaniKingaku18x2"
        Me.lblKaniKingaku18x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku18x2.Size = New System.Drawing.Size(25, 31)
        Me.lblKaniKingaku18x2.TabIndex = 1286
        Me.lblKaniKingaku18x2.Text = "⑱"

        '**********************************
        '* lblBango16
        '**********************************
        Appearance72.BorderColor = System.Drawing.Color.Black
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblBango16.Appearance = Appearance72
        Me.lblBango16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango16.Location = New System.Drawing.Point(384, 486)
        Me.lblBango16.Name = "lblBango16"
        Me.lblBango16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango16.Size = New System.Drawing.Size(25, 31)
        Me.lblBango16.TabIndex = 1284
        Me.lblBango16.Text = "51"

        '**********************************
        '* lblKaniKingaku17x2
        '**********************************
        Appearance74.BorderColor = System.Drawing.Color.Black
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku17x2.Appearance = Appearance74
        Me.lblKaniKingaku17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku17x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku17x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku17x2.Location = New System.Drawing.Point(184, 486)
        Me.lblKaniKingaku17x2.Name = "lblKaniKingaku17x2"
        Me.lblKaniKingaku17x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku17x2.Size = New System.Drawing.Size(25, 31)
        Me.lblKaniKingaku17x2.TabIndex = 1282
        Me.lblKaniKingaku17x2.Text = "⑰"

        '**********************************
        '* JalnorexLine15
        '**********************************
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine15.Location = New System.Drawing.Point(208, 486)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine15.TabIndex = 1285
        Me.JalnorexLine15.TabStop = False

        '**********************************
        '* lblKaniKingaku18x1
        '**********************************
        Appearance76.BorderColor = System.Drawing.Color.Black
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku18x1.Appearance = Appearance76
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
    End Sub

End Class
