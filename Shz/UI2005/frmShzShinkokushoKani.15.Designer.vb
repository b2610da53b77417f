Partial Public Class frmShzShinkokushoKani
    Inherits frmShzTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtSasihikizeigaku1.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSasihikizeigaku1.Name = "txtSasihikizeigaku1"
        Me.txtSasihikizeigaku1.ReadOnly = True
        Me.txtSasihikizeigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSasihikizeigaku1.Size = New System.Drawing.Size(160, 21)
        Me.txtSasihikizeigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikizeigaku1.TabIndex = 8
        Me.txtSasihikizeigaku1.TabStop = False
        Me.txtSasihikizeigaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSasihikizeigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSasihikizeigaku1.Value = Nothing
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine44.Location = New System.Drawing.Point(208, 707)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine44.TabIndex = 1351
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine43.Location = New System.Drawing.Point(208, 649)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine43.TabIndex = 1350
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine42.Location = New System.Drawing.Point(208, 620)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine42.TabIndex = 1349
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine41.Location = New System.Drawing.Point(208, 596)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine41.TabIndex = 1348
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine40.Location = New System.Drawing.Point(208, 567)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine40.TabIndex = 1347
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine39.Location = New System.Drawing.Point(208, 509)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine39.TabIndex = 1346
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine38.Location = New System.Drawing.Point(208, 384)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine38.TabIndex = 1345
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine37.Location = New System.Drawing.Point(208, 331)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine37.TabIndex = 1344
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine36.Location = New System.Drawing.Point(208, 302)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine36.TabIndex = 1343
        Me.JalnorexLine36.TabStop = False
        '
        'txtKazeihyojungaku
        '
        Me.txtKazeihyojungaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeihyojungaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeihyojungaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtKazeihyojungaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeihyojungaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeihyojungaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeihyojungaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeihyojungaku.Location = New System.Drawing.Point(216, 44)
        Me.txtKazeihyojungaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeihyojungaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKazeihyojungaku.Name = "txtKazeihyojungaku"
        Me.txtKazeihyojungaku.ReadOnly = True
        Me.txtKazeihyojungaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeihyojungaku.Size = New System.Drawing.Size(160, 21)
        Me.txtKazeihyojungaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeihyojungaku.TabIndex = 0
        Me.txtKazeihyojungaku.Value = Nothing
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine30.Location = New System.Drawing.Point(384, 191)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(25, 30)
        Me.JalnorexLine30.TabIndex = 1281
        Me.JalnorexLine30.TabStop = False
        '
        'RowNumberLabel25
        '
        Me.RowNumberLabel25.BackColor = System.Drawing.Color.LightGray
        Me.RowNumberLabel25.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel25.IsEllipse = True
        Me.RowNumberLabel25.Location = New System.Drawing.Point(190, 716)
        Me.RowNumberLabel25.Name = "RowNumberLabel25"
        Me.RowNumberLabel25.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel25.TabIndex = 1335
        Me.RowNumberLabel25.TabStop = False
        Me.RowNumberLabel25.Text = "25"
        Me.RowNumberLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumberLabel24
        '
        Me.RowNumberLabel24.BackColor = System.Drawing.Color.LightGray
        Me.RowNumberLabel24.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel24.IsEllipse = True
        Me.RowNumberLabel24.Location = New System.Drawing.Point(190, 687)
        Me.RowNumberLabel24.Name = "RowNumberLabel24"
        Me.RowNumberLabel24.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel24.TabIndex = 1334
        Me.RowNumberLabel24.TabStop = False
        Me.RowNumberLabel24.Text = "24"
        Me.RowNumberLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango24
        '
        appearance181.BorderColor = System.Drawing.Color.Black
        appearance181.TextHAlignAsString = "Center"
        appearance181.TextVAlignAsString = "Middle"
        Me.lblBango24.Appearance = appearance181
        Me.lblBango24.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango24.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango24.Location = New System.Drawing.Point(384, 707)
        Me.lblBango24.Name = "lblBango24"
        Me.lblBango24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango24.Size = New System.Drawing.Size(25, 30)
        Me.lblBango24.TabIndex = 1331
        Me.lblBango24.Text = "59"
        '
        'lblSasihikinofuJotoWarigaku
        '
        appearance182.BorderColor = System.Drawing.Color.Black
        appearance182.TextHAlignAsString = "Center"
        appearance182.TextVAlignAsString = "Middle"
        Me.lblSasihikinofuJotoWarigaku.Appearance = appearance182
        Me.lblSasihikinofuJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikinofuJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSasihikinofuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikinofuJotoWarigaku.JustifyPaddingLeft = 5
        Me.lblSasihikinofuJotoWarigaku.JustifyPaddingRight = 5
        Me.lblSasihikinofuJotoWarigaku.Location = New System.Drawing.Point(79, 707)
        Me.lblSasihikinofuJotoWarigaku.Name = "lblSasihikinofuJotoWarigaku"
        Me.lblSasihikinofuJotoWarigaku.Size = New System.Drawing.Size(106, 30)
        Me.lblSasihikinofuJotoWarigaku.TabIndex = 1329
        Me.lblSasihikinofuJotoWarigaku.Text = "差　引　納　付譲　渡　割　額"
        '
        'lblKikakuteiJotoWarigaku
        '
        appearance183.BorderColor = System.Drawing.Color.Black
        appearance183.TextHAlignAsString = "Center"
        appearance183.TextVAlignAsString = "Middle"
        Me.lblKikakuteiJotoWarigaku.Appearance = appearance183
        Me.lblKikakuteiJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKikakuteiJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKikakuteiJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikakuteiJotoWarigaku.JustifyPaddingLeft = 5
        Me.lblKikakuteiJotoWarigaku.JustifyPaddingRight = 5
        Me.lblKikakuteiJotoWarigaku.Location = New System.Drawing.Point(79, 678)
        Me.lblKikakuteiJotoWarigaku.Name = "lblKikakuteiJotoWarigaku"
        Me.lblKikakuteiJotoWarigaku.Size = New System.Drawing.Size(106, 30)
        Me.lblKikakuteiJotoWarigaku.TabIndex = 1328
        Me.lblKikakuteiJotoWarigaku.Text = "既　　確　　定譲　渡　割　額"
        '
        'lblBango23
        '
        appearance184.BorderColor = System.Drawing.Color.Black
        appearance184.TextHAlignAsString = "Center"
        appearance184.TextVAlignAsString = "Middle"
        Me.lblBango23.Appearance = appearance184
        Me.lblBango23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango23.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango23.Location = New System.Drawing.Point(384, 678)
        Me.lblBango23.Name = "lblBango23"
        Me.lblBango23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango23.Size = New System.Drawing.Size(25, 30)
        Me.lblBango23.TabIndex = 1326
        Me.lblBango23.Text = "58"
        '
        'txtKikakuteiJotoWarigaku
        '
        Me.txtKikakuteiJotoWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKikakuteiJotoWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtKikakuteiJotoWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKikakuteiJotoWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKikakuteiJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKikakuteiJotoWarigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKikakuteiJotoWarigaku.Location = New System.Drawing.Point(216, 683)
        Me.txtKikakuteiJotoWarigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKikakuteiJotoWarigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKikakuteiJotoWarigaku.Name = "txtKikakuteiJotoWarigaku"
        Me.txtKikakuteiJotoWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKikakuteiJotoWarigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtKikakuteiJotoWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKikakuteiJotoWarigaku.TabIndex = 23
        Me.txtKikakuteiJotoWarigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKikakuteiJotoWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKikakuteiJotoWarigaku.Value = Nothing
        '
        'lblShuseiSinkoku2
        '
        appearance185.BorderColor = System.Drawing.Color.Black
        appearance185.TextHAlignAsString = "Center"
        appearance185.TextVAlignAsString = "Middle"
        Me.lblShuseiSinkoku2.Appearance = appearance185
        Me.lblShuseiSinkoku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuseiSinkoku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShuseiSinkoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiSinkoku2.JustifyPaddingLeft = 5
        Me.lblShuseiSinkoku2.JustifyPaddingRight = 5
        Me.lblShuseiSinkoku2.Location = New System.Drawing.Point(5, 678)
        Me.lblShuseiSinkoku2.Name = "lblShuseiSinkoku2"
        Me.lblShuseiSinkoku2.Size = New System.Drawing.Size(75, 59)
        Me.lblShuseiSinkoku2.TabIndex = 1323
        Me.lblShuseiSinkoku2.Text = "この申告書　が修正申告である場合"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine19.Location = New System.Drawing.Point(208, 678)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine19.TabIndex = 1327
        Me.JalnorexLine19.TabStop = False
        '
        'lblNo21_3
        '
        Me.lblNo21_3.BackColor = System.Drawing.SystemColors.Control
        Me.lblNo21_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo21_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo21_3.IsEllipse = True
        Me.lblNo21_3.Location = New System.Drawing.Point(75, 663)
        Me.lblNo21_3.Name = "lblNo21_3"
        Me.lblNo21_3.Size = New System.Drawing.Size(13, 13)
        Me.lblNo21_3.TabIndex = 1322
        Me.lblNo21_3.TabStop = False
        Me.lblNo21_3.Text = "21"
        Me.lblNo21_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumberLabel23
        '
        Me.RowNumberLabel23.BackColor = System.Drawing.Color.LightGray
        Me.RowNumberLabel23.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel23.IsEllipse = True
        Me.RowNumberLabel23.Location = New System.Drawing.Point(190, 658)
        Me.RowNumberLabel23.Name = "RowNumberLabel23"
        Me.RowNumberLabel23.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel23.TabIndex = 1320
        Me.RowNumberLabel23.TabStop = False
        Me.RowNumberLabel23.Text = "23"
        Me.RowNumberLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango22
        '
        appearance186.BorderColor = System.Drawing.Color.Black
        appearance186.TextHAlignAsString = "Center"
        appearance186.TextVAlignAsString = "Middle"
        Me.lblBango22.Appearance = appearance186
        Me.lblBango22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango22.Location = New System.Drawing.Point(384, 649)
        Me.lblBango22.Name = "lblBango22"
        Me.lblBango22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango22.Size = New System.Drawing.Size(25, 30)
        Me.lblBango22.TabIndex = 1317
        Me.lblBango22.Text = "57"
        '
        'lblTyukannofuKanpuJotoWarigaku
        '
        appearance187.BorderColor = System.Drawing.Color.Black
        appearance187.TextHAlignAsString = "Center"
        appearance187.TextVAlignAsString = "Middle"
        Me.lblTyukannofuKanpuJotoWarigaku.Appearance = appearance187
        Me.lblTyukannofuKanpuJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTyukannofuKanpuJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTyukannofuKanpuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyukannofuKanpuJotoWarigaku.JustifyPaddingLeft = 10
        Me.lblTyukannofuKanpuJotoWarigaku.JustifyPaddingRight = 10
        Me.lblTyukannofuKanpuJotoWarigaku.Location = New System.Drawing.Point(5, 649)
        Me.lblTyukannofuKanpuJotoWarigaku.Name = "lblTyukannofuKanpuJotoWarigaku"
        Me.lblTyukannofuKanpuJotoWarigaku.Size = New System.Drawing.Size(180, 30)
        Me.lblTyukannofuKanpuJotoWarigaku.TabIndex = 1316
        Me.lblTyukannofuKanpuJotoWarigaku.Text = "中間納付還付譲渡割額　　(　－⑳)"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine18.Location = New System.Drawing.Point(184, 649)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(25, 30)
        Me.JalnorexLine18.TabIndex = 1321
        Me.JalnorexLine18.TabStop = False
        '
        'RowNumberLabel22
        '
        Me.RowNumberLabel22.BackColor = System.Drawing.Color.LightGray
        Me.RowNumberLabel22.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel22.IsEllipse = True
        Me.RowNumberLabel22.Location = New System.Drawing.Point(190, 629)
        Me.RowNumberLabel22.Name = "RowNumberLabel22"
        Me.RowNumberLabel22.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel22.TabIndex = 1313
        Me.RowNumberLabel22.TabStop = False
        Me.RowNumberLabel22.Text = "22"
        Me.RowNumberLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo21_2
        '
        Me.lblNo21_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblNo21_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo21_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo21_2.IsEllipse = True
        Me.lblNo21_2.Location = New System.Drawing.Point(101, 634)
        Me.lblNo21_2.Name = "lblNo21_2"
        Me.lblNo21_2.Size = New System.Drawing.Size(13, 13)
        Me.lblNo21_2.TabIndex = 1312
        Me.lblNo21_2.TabStop = False
        Me.lblNo21_2.Text = "21"
        Me.lblNo21_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango21
        '
        appearance188.BorderColor = System.Drawing.Color.Black
        appearance188.TextHAlignAsString = "Center"
        appearance188.TextVAlignAsString = "Middle"
        Me.lblBango21.Appearance = appearance188
        Me.lblBango21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango21.Location = New System.Drawing.Point(384, 620)
        Me.lblBango21.Name = "lblBango21"
        Me.lblBango21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango21.Size = New System.Drawing.Size(25, 30)
        Me.lblBango21.TabIndex = 1309
        Me.lblBango21.Text = "56"
        '
        'lblNofuJotoWarigaku
        '
        appearance189.BorderColor = System.Drawing.Color.Black
        appearance189.TextHAlignAsString = "Center"
        appearance189.TextVAlignAsString = "Middle"
        Me.lblNofuJotoWarigaku.Appearance = appearance189
        Me.lblNofuJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNofuJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNofuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuJotoWarigaku.JustifyPaddingLeft = 10
        Me.lblNofuJotoWarigaku.JustifyPaddingRight = 10
        Me.lblNofuJotoWarigaku.Location = New System.Drawing.Point(5, 620)
        Me.lblNofuJotoWarigaku.Name = "lblNofuJotoWarigaku"
        Me.lblNofuJotoWarigaku.Size = New System.Drawing.Size(180, 30)
        Me.lblNofuJotoWarigaku.TabIndex = 1307
        Me.lblNofuJotoWarigaku.Text = "納　付　譲　渡　割　額　　(⑳－　)"
        '
        'RowNumberLabel21
        '
        Me.RowNumberLabel21.BackColor = System.Drawing.SystemColors.Control
        Me.RowNumberLabel21.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel21.IsEllipse = True
        Me.RowNumberLabel21.Location = New System.Drawing.Point(190, 601)
        Me.RowNumberLabel21.Name = "RowNumberLabel21"
        Me.RowNumberLabel21.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel21.TabIndex = 1306
        Me.RowNumberLabel21.TabStop = False
        Me.RowNumberLabel21.Text = "21"
        Me.RowNumberLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango20
        '
        appearance190.BorderColor = System.Drawing.Color.Black
        appearance190.TextHAlignAsString = "Center"
        appearance190.TextVAlignAsString = "Middle"
        Me.lblBango20.Appearance = appearance190
        Me.lblBango20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango20.Location = New System.Drawing.Point(384, 596)
        Me.lblBango20.Name = "lblBango20"
        Me.lblBango20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango20.Size = New System.Drawing.Size(25, 25)
        Me.lblBango20.TabIndex = 1303
        Me.lblBango20.Text = "55"
        '
        'lblTyukannofuJotoWarigaku
        '
        appearance191.BorderColor = System.Drawing.Color.Black
        appearance191.TextHAlignAsString = "Center"
        appearance191.TextVAlignAsString = "Middle"
        Me.lblTyukannofuJotoWarigaku.Appearance = appearance191
        Me.lblTyukannofuJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTyukannofuJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTyukannofuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyukannofuJotoWarigaku.JustifyFull = True
        Me.lblTyukannofuJotoWarigaku.JustifyPaddingLeft = 10
        Me.lblTyukannofuJotoWarigaku.JustifyPaddingRight = 10
        Me.lblTyukannofuJotoWarigaku.Location = New System.Drawing.Point(5, 596)
        Me.lblTyukannofuJotoWarigaku.Name = "lblTyukannofuJotoWarigaku"
        Me.lblTyukannofuJotoWarigaku.Size = New System.Drawing.Size(180, 25)
        Me.lblTyukannofuJotoWarigaku.TabIndex = 1301
        Me.lblTyukannofuJotoWarigaku.Text = "中間納付譲渡割額"
        '
        'lblBango19
        '
        appearance192.BorderColor = System.Drawing.Color.Black
        appearance192.TextHAlignAsString = "Center"
        appearance192.TextVAlignAsString = "Middle"
        Me.lblBango19.Appearance = appearance192
        Me.lblBango19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango19.Location = New System.Drawing.Point(384, 567)
        Me.lblBango19.Name = "lblBango19"
        Me.lblBango19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango19.Size = New System.Drawing.Size(25, 30)
        Me.lblBango19.TabIndex = 1298
        Me.lblBango19.Text = "54"
        '
        'RowNumberLabel20
        '
        appearance193.BorderColor = System.Drawing.Color.Black
        appearance193.TextHAlignAsString = "Center"
        appearance193.TextVAlignAsString = "Middle"
        Me.RowNumberLabel20.Appearance = appearance193
        Me.RowNumberLabel20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel20.Location = New System.Drawing.Point(184, 567)
        Me.RowNumberLabel20.Name = "RowNumberLabel20"
        Me.RowNumberLabel20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel20.Size = New System.Drawing.Size(25, 30)
        Me.RowNumberLabel20.TabIndex = 1297
        Me.RowNumberLabel20.Text = "⑳"
        '
        'lblBango18
        '
        appearance194.BorderColor = System.Drawing.Color.Black
        appearance194.TextHAlignAsString = "Center"
        appearance194.TextVAlignAsString = "Middle"
        Me.lblBango18.Appearance = appearance194
        Me.lblBango18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango18.Location = New System.Drawing.Point(384, 538)
        Me.lblBango18.Name = "lblBango18"
        Me.lblBango18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango18.Size = New System.Drawing.Size(25, 30)
        Me.lblBango18.TabIndex = 1295
        Me.lblBango18.Text = "53"
        '
        'txtKanpugaku
        '
        Me.txtKanpugaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanpugaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanpugaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtKanpugaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanpugaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKanpugaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanpugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanpugaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKanpugaku.Location = New System.Drawing.Point(216, 543)
        Me.txtKanpugaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKanpugaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKanpugaku.Name = "txtKanpugaku"
        Me.txtKanpugaku.ReadOnly = True
        Me.txtKanpugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanpugaku.Size = New System.Drawing.Size(160, 21)
        Me.txtKanpugaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanpugaku.TabIndex = 18
        Me.txtKanpugaku.TabStop = False
        Me.txtKanpugaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanpugaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKanpugaku.Value = Nothing
        '
        'RowNumberLabel19
        '
        appearance195.BorderColor = System.Drawing.Color.Black
        appearance195.TextHAlignAsString = "Center"
        appearance195.TextVAlignAsString = "Middle"
        Me.RowNumberLabel19.Appearance = appearance195
        Me.RowNumberLabel19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel19.Location = New System.Drawing.Point(184, 538)
        Me.RowNumberLabel19.Name = "RowNumberLabel19"
        Me.RowNumberLabel19.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class
