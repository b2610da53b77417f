Partial Public Class frmShz10PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtKaniKingaku9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku9.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku9.Location = New System.Drawing.Point(216, 257)
        Me.txtKaniKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku9.Name = "txtKaniKingaku9"
        Me.txtKaniKingaku9.ReadOnly = True
        Me.txtKaniKingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku9.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku9.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku9.TabIndex = 8
        Me.txtKaniKingaku9.TabStop = False
        Me.txtKaniKingaku9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKaniKingaku9.Value = Nothing
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.全枠
        Me.JalnorexLine44.Location = New System.Drawing.Point(208, 718)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine44.TabIndex = 1351
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.全枠
        Me.JalnorexLine43.Location = New System.Drawing.Point(208, 658)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine43.TabIndex = 1350
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.全枠
        Me.JalnorexLine42.Location = New System.Drawing.Point(208, 628)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine42.TabIndex = 1349
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.全枠
        Me.JalnorexLine41.Location = New System.Drawing.Point(208, 604)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine41.TabIndex = 1348
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.全枠
        Me.JalnorexLine40.Location = New System.Drawing.Point(208, 575)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine40.TabIndex = 1347
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.全枠
        Me.JalnorexLine39.Location = New System.Drawing.Point(208, 516)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine39.TabIndex = 1346
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.全枠
        Me.JalnorexLine38.Location = New System.Drawing.Point(208, 390)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine38.TabIndex = 1345
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.全枠
        Me.JalnorexLine37.Location = New System.Drawing.Point(208, 336)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine37.TabIndex = 1344
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.全枠
        Me.JalnorexLine36.Location = New System.Drawing.Point(208, 306)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine36.TabIndex = 1343
        Me.JalnorexLine36.TabStop = False
        '
        'txtKaniKingaku1
        '
        Me.txtKaniKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKaniKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku1.Location = New System.Drawing.Point(216, 44)
        Me.txtKaniKingaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku1.Name = "txtKaniKingaku1"
        Me.txtKaniKingaku1.ReadOnly = True
        Me.txtKaniKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku1.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku1.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku1.TabIndex = 0
        Me.txtKaniKingaku1.Value = Nothing
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.全枠
        Me.JalnorexLine30.Location = New System.Drawing.Point(384, 192)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine30.TabIndex = 1281
        Me.JalnorexLine30.TabStop = False
        '
        'lblIppanKingaku25No
        '
        Me.lblIppanKingaku25No.BackColor = System.Drawing.Color.LightGray
        Me.lblIppanKingaku25No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku25No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku25No.IsEllipse = True
        Me.lblIppanKingaku25No.Location = New System.Drawing.Point(190, 727)
        Me.lblIppanKingaku25No.Name = "lblIppanKingaku25No"
        Me.lblIppanKingaku25No.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku25No.TabIndex = 1335
        Me.lblIppanKingaku25No.TabStop = False
        Me.lblIppanKingaku25No.Text = "25"
        Me.lblIppanKingaku25No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIppanKingaku24No
        '
        Me.lblIppanKingaku24No.BackColor = System.Drawing.Color.LightGray
        Me.lblIppanKingaku24No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku24No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku24No.IsEllipse = True
        Me.lblIppanKingaku24No.Location = New System.Drawing.Point(190, 697)
        Me.lblIppanKingaku24No.Name = "lblIppanKingaku24No"
        Me.lblIppanKingaku24No.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku24No.TabIndex = 1334
        Me.lblIppanKingaku24No.TabStop = False
        Me.lblIppanKingaku24No.Text = "24"
        Me.lblIppanKingaku24No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango24
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblBango24.Appearance = Appearance1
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
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku25x1.Appearance = Appearance2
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
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku24x1.Appearance = Appearance3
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
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblBango23.Appearance = Appearance4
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
        Me.txtKaniKingaku24.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKaniKingaku24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku24.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku24.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku24.Location = New System.Drawing.Point(216, 693)
        Me.txtKaniKingaku24.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku24.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku24.Name = "txtKaniKingaku24"
        Me.txtKaniKingaku24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku24.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku24.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku24.TabIndex = 23
        Me.txtKaniKingaku24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKaniKingaku24.Value = Nothing
        '
        'lblShuseiShinkoku2
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShuseiShinkoku2.Appearance = Appearance5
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
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.全枠
        Me.JalnorexLine19.Location = New System.Drawing.Point(208, 688)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine19.TabIndex = 1327
        Me.JalnorexLine19.TabStop = False
        '
        'lblIppanKingaku23No
        '
        Me.lblIppanKingaku23No.BackColor = System.Drawing.Color.LightGray
        Me.lblIppanKingaku23No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku23No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku23No.IsEllipse = True
        Me.lblIppanKingaku23No.Location = New System.Drawing.Point(190, 667)
        Me.lblIppanKingaku23No.Name = "lblIppanKingaku23No"
        Me.lblIppanKingaku23No.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku23No.TabIndex = 1320
        Me.lblIppanKingaku23No.TabStop = False
        Me.lblIppanKingaku23No.Text = "23"
        Me.lblIppanKingaku23No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango22
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblBango22.Appearance = Appearance6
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
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.全枠
        Me.JalnorexLine18.Location = New System.Drawing.Point(184, 658)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine18.TabIndex = 1321
        Me.JalnorexLine18.TabStop = False
        '
        'lblIppanKingaku22No
        '
        Me.lblIppanKingaku22No.BackColor = System.Drawing.Color.LightGray
        Me.lblIppanKingaku22No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku22No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku22No.IsEllipse = True
        Me.lblIppanKingaku22No.Location = New System.Drawing.Point(190, 637)
        Me.lblIppanKingaku22No.Name = "lblIppanKingaku22No"
        Me.lblIppanKingaku22No.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku22No.TabIndex = 1313
        Me.lblIppanKingaku22No.TabStop = False
        Me.lblIppanKingaku22No.Text = "22"
        Me.lblIppanKingaku22No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango21
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblBango21.Appearance = Appearance7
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
        'lblIppanKingaku21No
        '
        Me.lblIppanKingaku21No.BackColor = System.Drawing.SystemColors.Control
        Me.lblIppanKingaku21No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku21No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku21No.IsEllipse = True
        Me.lblIppanKingaku21No.Location = New System.Drawing.Point(190, 609)
        Me.lblIppanKingaku21No.Name = "lblIppanKingaku21No"
        Me.lblIppanKingaku21No.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku21No.TabIndex = 1306
        Me.lblIppanKingaku21No.TabStop = False
        Me.lblIppanKingaku21No.Text = "21"
        Me.lblIppanKingaku21No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango20
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblBango20.Appearance = Appearance8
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
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku21x1.Appearance = Appearance9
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
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblBango19.Appearance = Appearance10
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
        'lblIppanKingaku20No
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku20No.Appearance = Appearance11
        Me.lblIppanKingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku20No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku20No.Location = New System.Drawing.Point(184, 575)
        Me.lblIppanKingaku20No.Name = "lblIppanKingaku20No"
        Me.lblIppanKingaku20No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku20No.Size = New System.Drawing.Size(25, 30)
        Me.lblIppanKingaku20No.TabIndex = 1297
        Me.lblIppanKingaku20No.Text = "⑳"
        '
        'lblBango18
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblBango18.Appearance = Appearance12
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
        Me.txtKaniKingaku19.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKaniKingaku19.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku19.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku19.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku19.Location = New System.Drawing.Point(216, 551)
        Me.txtKaniKingaku19.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku19.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku19.Name = "txtKaniKingaku19"
        Me.txtKaniKingaku19.ReadOnly = True
        Me.txtKaniKingaku19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku19.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku19.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku19.TabIndex = 18
        Me.txtKaniKingaku19.TabStop = False
        Me.txtKaniKingaku19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKaniKingaku19.Value = Nothing
        '
        'lblIppanKingaku19No
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku19No.Appearance = Appearance13
        Me.lblIppanKingaku19No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku19No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku19No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku19No.Location = New System.Drawing.Point(184, 546)
        Me.lblIppanKingaku19No.Name = "lblIppanKingaku19No"
        Me.lblIppanKingaku19No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku19No.Size = New System.Drawing.Size(25, 30)
        Me.lblIppanKingaku19No.TabIndex = 1293
        Me.lblIppanKingaku19No.Text = "⑲"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.全枠
        Me.JalnorexLine16.Location = New System.Drawing.Point(208, 546)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine16.TabIndex = 1296
        Me.JalnorexLine16.TabStop = False
        '
        'lblKaniKingaku20x1
        '
        Appearance14.BorderColor = System.Drawing.Color.Black
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku20x1.Appearance = Appearance14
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
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku19x1.Appearance = Appearance15
        Me.lblKaniKingaku19x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku19x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
    End Sub

End Class
