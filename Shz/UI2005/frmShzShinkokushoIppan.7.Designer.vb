Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Slash_Down
        Me.JalnorexLine42.Location = New System.Drawing.Point(208, 630)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine42.TabIndex = 1349
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Slash_Down
        Me.JalnorexLine41.Location = New System.Drawing.Point(208, 606)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine41.TabIndex = 1348
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Cross_Recht
        Me.JalnorexLine40.Location = New System.Drawing.Point(208, 577)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine40.TabIndex = 1347
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Cross_Recht
        Me.JalnorexLine39.Location = New System.Drawing.Point(208, 519)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine39.TabIndex = 1346
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Slash_Down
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
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Cross_Recht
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
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Cross_Recht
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
        Me.txtKazeihyojungaku.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtKazeihyojungaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeihyojungaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[Standard])
        Me.txtKazeihyojungaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeihyojungaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeihyojungaku.Location = New System.Drawing.Point(216, 44)
        Me.txtKazeihyojungaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeihyojungaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKazeihyojungaku.Name = "txtKazeihyojungaku"
        Me.txtKazeihyojungaku.ReadOnly = True
        Me.txtKazeihyojungaku.Shortcuts.AddRange(New GrapeCity.Win.Input.Shortcut() {New GrapeCity.Win.Input.Shortcut("Ctrl+Add", GrapeCity.Win.Input.KeyActions.Addition), New GrapeCity.Win.Input.Shortcut("Ctrl+Subtract", GrapeCity.Win.Input.KeyActions.Subtraction), New GrapeCity.Win.Input.Shortcut("Ctrl+Multiply", GrapeCity.Win.Input.KeyActions.Multiplication), New GrapeCity.Win.Input.Shortcut("Ctrl+Divide", GrapeCity.Win.Input.KeyActions.Division), New GrapeCity.Win.Input.Shortcut("Enter", GrapeCity.Win.Input.KeyActions.Apply), New GrapeCity.Win.Input.Shortcut("Shift+Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToPrevious)})
        Me.txtKazeihyojungaku.Size = New System.Drawing.Size(160, 21)
        Me.txtKazeihyojungaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonAlignment.Default, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[Standard])
        Me.txtKazeihyojungaku.TabIndex = 0
        Me.txtKazeihyojungaku.Value = Nothing
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Slash_Down
        Me.JalnorexLine30.Location = New System.Drawing.Point(384, 191)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(25, 30)
        Me.JalnorexLine30.TabIndex = 1281
        Me.JalnorexLine30.TabStop = False
        '
        'lblNo25
        '
        Me.lblNo25.BackColor = System.Drawing.Color.LightGray
        Me.lblNo25.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo25.IsEllipse = True
        Me.lblNo25.Location = New System.Drawing.Point(190, 726)
        Me.lblNo25.Name = "lblNo25"
        Me.lblNo25.Size = New System.Drawing.Size(14, 14)
        Me.lblNo25.TabIndex = 1335
        Me.lblNo25.TabStop = False
        Me.lblNo25.Text = "25"
        Me.lblNo25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo24
        '
        Me.lblNo24.BackColor = System.Drawing.SystemColors.Control
        Me.lblNo24.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo24.IsEllipse = True
        Me.lblNo24.Location = New System.Drawing.Point(190, 697)
        Me.lblNo24.Name = "lblNo24"
        Me.lblNo24.Size = New System.Drawing.Size(14, 14)
        Me.lblNo24.TabIndex = 1334
        Me.lblNo24.TabStop = False
        Me.lblNo24.Text = "24"
        Me.lblNo24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango24
        '
        Appearance20.BorderColor = System.Drawing.Color.Black
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblBango24.Appearance = Appearance20
        Me.lblBango24.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango24.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango24.Location = New System.Drawing.Point(384, 717)
        Me.lblBango24.Name = "lblBango24"
        Me.lblBango24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango24.Size = New System.Drawing.Size(25, 30)
        Me.lblBango24.TabIndex = 1331
        Me.lblBango24.Text = "59"
        '
        'lblSasihikinofuJotoWarigaku
        '
        Appearance21.BorderColor = System.Drawing.Color.Black
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblSasihikinofuJotoWarigaku.Appearance = Appearance21
        Me.lblSasihikinofuJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikinofuJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSasihikinofuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikinofuJotoWarigaku.JustifyPaddingLeft = 5
        Me.lblSasihikinofuJotoWarigaku.JustifyPaddingRight = 5
        Me.lblSasihikinofuJotoWarigaku.Location = New System.Drawing.Point(79, 717)
        Me.lblSasihikinofuJotoWarigaku.Name = "lblSasihikinofuJotoWarigaku"
        Me.lblSasihikinofuJotoWarigaku.Size = New System.Drawing.Size(106, 30)
        Me.lblSasihikinofuJotoWarigaku.TabIndex = 1329
        Me.lblSasihikinofuJotoWarigaku.Text = "差　引　納　付譲　渡　割　額"
        '
        'lblKikakuteiJotoWarigaku
        '
        Appearance72.BorderColor = System.Drawing.Color.Black
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblKikakuteiJotoWarigaku.Appearance = Appearance72
        Me.lblKikakuteiJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKikakuteiJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKikakuteiJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikakuteiJotoWarigaku.JustifyPaddingLeft = 5
        Me.lblKikakuteiJotoWarigaku.JustifyPaddingRight = 5
        Me.lblKikakuteiJotoWarigaku.Location = New System.Drawing.Point(79, 688)
        Me.lblKikakuteiJotoWarigaku.Name = "lblKikakuteiJotoWarigaku"
        Me.lblKikakuteiJotoWarigaku.Size = New System.Drawing.Size(106, 30)
        Me.lblKikakuteiJotoWarigaku.TabIndex = 1328
        Me.lblKikakuteiJotoWarigaku.Text = "既　　　確　　　定譲　渡　割　額"
        '
        'lblBango23
        '
        Appearance24.BorderColor = System.Drawing.Color.Black
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblBango23.Appearance = Appearance24
        Me.lblBango23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango23.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango23.Location = New System.Drawing.Point(384, 688)
        Me.lblBango23.Name = "lblBango23"
        Me.lblBango23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango23.Size = New System.Drawing.Size(25, 30)
        Me.lblBango23.TabIndex = 1326
        Me.lblBango23.Text = "58"
        '
        'lblShuseiSinkoku2
        '
        Appearance71.BorderColor = System.Drawing.Color.Black
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblShuseiSinkoku2.Appearance = Appearance71
        Me.lblShuseiSinkoku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuseiSinkoku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShuseiSinkoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiSinkoku2.JustifyPaddingLeft = 5
        Me.lblShuseiSinkoku2.JustifyPaddingRight = 5
        Me.lblShuseiSinkoku2.Location = New System.Drawing.Point(5, 688)
        Me.lblShuseiSinkoku2.Name = "lblShuseiSinkoku2"
        Me.lblShuseiSinkoku2.Size = New System.Drawing.Size(75, 59)
        Me.lblShuseiSinkoku2.TabIndex = 1323
        Me.lblShuseiSinkoku2.Text = "この申告書　が修正申告である場合"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Slash_Down
        Me.JalnorexLine19.Location = New System.Drawing.Point(208, 688)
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
        Me.lblNo21_3.Location = New System.Drawing.Point(75, 673)
        Me.lblNo21_3.Name = "lblNo21_3"
        Me.lblNo21_3.Size = New System.Drawing.Size(13, 13)
        Me.lblNo21_3.TabIndex = 1322
        Me.lblNo21_3.TabStop = False
        Me.lblNo21_3.Text = "21"
        Me.lblNo21_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo23
        '
        Me.lblNo23.BackColor = System.Drawing.SystemColors.Control
        Me.lblNo23.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo23.IsEllipse = True
        Me.lblNo23.Location = New System.Drawing.Point(190, 668)
        Me.lblNo23.Name = "lblNo23"
        Me.lblNo23.Size = New System.Drawing.Size(14, 14)
        Me.lblNo23.TabIndex = 1320
        Me.lblNo23.TabStop = False
        Me.lblNo23.Text = "23"
        Me.lblNo23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango22
        '
        Appearance23.BorderColor = System.Drawing.Color.Black
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblBango22.Appearance = Appearance23
        Me.lblBango22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango22.Location = New System.Drawing.Point(384, 659)
        Me.lblBango22.Name = "lblBango22"
        Me.lblBango22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango22.Size = New System.Drawing.Size(25, 30)
        Me.lblBango22.TabIndex = 1317
        Me.lblBango22.Text = "57"
        '
        'lblTyukannofuKanpuJotoWarigaku
        '
        Appearance26.BorderColor = System.Drawing.Color.Black
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblTyukannofuKanpuJotoWarigaku.Appearance = Appearance26
        Me.lblTyukannofuKanpuJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTyukannofuKanpuJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTyukannofuKanpuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyukannofuKanpuJotoWarigaku.JustifyPaddingLeft = 10
        Me.lblTyukannofuKanpuJotoWarigaku.JustifyPaddingRight = 10
        Me.lblTyukannofuKanpuJotoWarigaku.Location = New System.Drawing.Point(5, 659)
        Me.lblTyukannofuKanpuJotoWarigaku.Name = "lblTyukannofuKanpuJotoWarigaku"
        Me.lblTyukannofuKanpuJotoWarigaku.Size = New System.Drawing.Size(180, 30)
        Me.lblTyukannofuKanpuJotoWarigaku.TabIndex = 1316
        Me.lblTyukannofuKanpuJotoWarigaku.Text = "中間納付還付譲渡割額　　(　－⑳)"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Cross_Recht
        Me.JalnorexLine18.Location = New System.Drawing.Point(184, 659)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(25, 30)
        Me.JalnorexLine18.TabIndex = 1321
        Me.JalnorexLine18.TabStop = False
        '
        'lblNo22
        '
        Me.lblNo22.BackColor = System.Drawing.SystemColors.Control
        Me.lblNo22.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo22.IsEllipse = True
        Me.lblNo22.Location = New System.Drawing.Point(190, 639)
        Me.lblNo22.Name = "lblNo22"
        Me.lblNo22.Size = New System.Drawing.Size(14, 14)
        Me.lblNo22.TabIndex = 1313
        Me.lblNo22.TabStop = False
        Me.lblNo22.Text = "22"
        Me.lblNo22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo21_2
        '
        Me.lblNo21_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblNo21_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo21_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo21_2.IsEllipse = True
        Me.lblNo21_2.Location = New System.Drawing.Point(101, 644)
        Me.lblNo21_2.Name = "lblNo21_2"
        Me.lblNo21_2.Size = New System.Drawing.Size(13, 13)
        Me.lblNo21_2.TabIndex = 1312
        Me.lblNo21_2.TabStop = False
        Me.lblNo21_2.Text = "21"
        Me.lblNo21_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango21
        '
        Appearance22.BorderColor = System.Drawing.Color.Black
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblBango21.Appearance = Appearance22
        Me.lblBango21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango21.Location = New System.Drawing.Point(384, 630)
        Me.lblBango21.Name = "lblBango21"
        Me.lblBango21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango21.Size = New System.Drawing.Size(25, 30)
        Me.lblBango21.TabIndex = 1309
        Me.lblBango21.Text = "56"
        '
        'lblNofuJotoWarigaku
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNofuJotoWarigaku.Appearance = Appearance4
        Me.lblNofuJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNofuJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNofuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuJotoWarigaku.JustifyPaddingLeft = 10
        Me.lblNofuJotoWarigaku.JustifyPaddingRight = 10
        Me.lblNofuJotoWarigaku.Location = New System.Drawing.Point(5, 630)
        Me.lblNofuJotoWarigaku.Name = "lblNofuJotoWarigaku"
        Me.lblNofuJotoWarigaku.Size = New System.Drawing.Size(180, 30)
        Me.lblNofuJotoWarigaku.TabIndex = 1307
        Me.lblNofuJotoWarigaku.Text = "納　付　譲　渡　割　額　　(⑳－　)"
        '
        'lblNo21
        '
        Me.lblNo21.BackColor = System.Drawing.Color.LightGray
        Me.lblNo21.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo21.IsEllipse = True
        Me.lblNo21.Location = New System.Drawing.Point(190, 612)
        Me.lblNo21.Name = "lblNo21"
        Me.lblNo21.Size = New System.Drawing.Size(14, 14)
        Me.lblNo21.TabIndex = 1306
        Me.lblNo21.TabStop = False
        Me.lblNo21.Text = "21"
        Me.lblNo21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango20
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblBango20.Appearance = Appearance3
        Me.lblBango20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango20.Location = New System.Drawing.Point(384, 606)
        Me.lblBango20.Name = "lblBango20"
        Me.lblBango20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango20.Size = New System.Drawing.Size(25, 25)
        Me.lblBango20.TabIndex = 1303
        Me.lblBango20.Text = "55"
        '
        'lblTyukannofuJotoWarigaku
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblTyukannofuJotoWarigaku.Appearance = Appearance8
        Me.lblTyukannofuJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTyukannofuJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTyukannofuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyukannofuJotoWarigaku.JustifyFull = True
        Me.lblTyukannofuJotoWarigaku.JustifyPaddingLeft = 10
        Me.lblTyukannofuJotoWarigaku.JustifyPaddingRight = 10
        Me.lblTyukannofuJotoWarigaku.Location = New System.Drawing.Point(5, 606)
        Me.lblTyukannofuJotoWarigaku.Name = "lblTyukannofuJotoWarigaku"
        Me.lblTyukannofuJotoWarigaku.Size = New System.Drawing.Size(180, 25)
        Me.lblTyukannofuJotoWarigaku.TabIndex = 1301
        Me.lblTyukannofuJotoWarigaku.Text = "中間納付譲渡割額"
        '
        'lblBango19
        '
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblBango19.Appearance = Appearance9
        Me.lblBango19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango19.Location = New System.Drawing.Point(384, 577)
        Me.lblBango19.Name = "lblBango19"
        Me.lblBango19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango19.Size = New System.Drawing.Size(25, 30)
        Me.lblBango19.TabIndex = 1298
        Me.lblBango19.Text = "54"
        '
        'lblNo20
        '
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblNo20.Appearance = Appearance10
        Me.lblNo20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo20.Location = New System.Drawing.Point(184, 577)
        Me.lblNo20.Name = "lblNo20"
        Me.lblNo20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo20.Size = New System.Drawing.Size(25, 30)
        Me.lblNo20.TabIndex = 1297
        Me.lblNo20.Text = "⑳"
        '
        'lblBango18
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblBango18.Appearance = Appearance11
        Me.lblBango18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango18.Location = New System.Drawing.Point(384, 548)
        Me.lblBango18.Name = "lblBango18"
        Me.lblBango18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango18.Size = New System.Drawing.Size(25, 30)
        Me.lblBango18.TabIndex = 1295
        Me.lblBango18.Text = "53"
        '
        'lblNo19
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblNo19.Appearance = Appearance12
        Me.lblNo19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo19.Location = New System.Drawing.Point(184, 548)
        Me.lblNo19.Name = "lblNo19"
        Me.lblNo19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo19.Size = New System.Drawing.Size(25, 30)
        Me.lblNo19.TabIndex = 1293
        Me.lblNo19.Text = "⑲"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Cross_Recht
        Me.JalnorexLine16.Location = New System.Drawing.Point(208, 548)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine16.TabIndex = 1296
        Me.JalnorexLine16.TabStop = False
        '
        'lblNozeigaku
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNozeigaku.Appearance = Appearance1
        Me.lblNozeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNozeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeigaku.JustifyPaddingLeft = 5
        Me.lblNozeigaku.JustifyPaddingRight = 5
        Me.lblNozeigaku.Location = New System.Drawing.Point(27, 577)
        Me.lblNozeigaku.Name = "lblNozeigaku"
        Me.lblNozeigaku.Size = New System.Drawing.Size(158, 30)
        Me.lblNozeigaku.TabIndex = 1292
        Me.lblNozeigaku.Text = "納　　　　税　　　　額(⑱×25％)"
        '
        'lblKanpugaku
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKanpugaku.Appearance = Appearance5
        Me.lblKanpugaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKanpugaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKanpugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpugaku.JustifyPaddingLeft = 5
        Me.lblKanpugaku.JustifyPaddingRight = 5
        Me.lblKanpugaku.Location = New System.Drawing.Point(27, 548)
        Me.lblKanpugaku.Name = "lblKanpugaku"
        Me.lblKanpugaku.Size = New System.Drawing.Size(158, 30)
        Me.lblKanpugaku.TabIndex = 1291
        Me.lblKanpugaku.Text = "還　　　　付　　　　額(⑰×25％)"
        '
        'lblJotoWarigaku
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblJotoWarigaku.Appearance = Appearance7
        Me.lblJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.JustifyPaddingLeft = 5
        Me.lblJotoWarigaku.JustifyPaddingRight = 5
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(5, 548)
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        Me.lblJotoWarigaku.Size = New System.Drawing.Size(23, 59)
        Me.lblJotoWarigaku.TabIndex = 1290
        Me.lblJotoWarigaku.Text = "譲渡割額"
        '
        'lblBango17
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblBango17.Appearance = Appearance2
        Me.lblBango17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango17.Location = New System.Drawing.Point(384, 519)
        Me.lblBango17.Name = "lblBango17"
        Me.lblBango17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango17.Size = New System.Drawing.Size(25, 30)
        Me.lblBango17.TabIndex = 1287
        Me.lblBango17.Text = "52"
        '
        'lblNo18
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblNo18.Appearance = Appearance13
        Me.lblNo18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo18.Location = New System.Drawing.Point(184, 519)
        Me.lblNo18.Name = "lblNo18"
        Me.lblNo18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo18.Size = New System.Drawing.Size(25, 30)
        Me.lblNo18.TabIndex = 1286
        Me.lblNo18.Text = "⑱"
        '
        'lblBango16
        '
        Appearance14.BorderColor = System.Drawing.Color.Black
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblBango16.Appearance = Appearance14
        Me.lblBango16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango16.Location = New System.Drawing.Point(384, 490)
        Me.lblBango16.Name = "lblBango16"
        Me.lblBango16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango16.Size = New System.Drawing.Size(25, 30)
        Me.lblBango16.TabIndex = 1284
        Me.lblBango16.Text = "51"
        '
        'lblNo17
        '
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblNo17.Appearance = Appearance15
        Me.lblNo17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo17.Location = New System.Drawing.Point(184, 490)
        Me.lblNo17.Name = "lblNo17"
        Me.lblNo17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo17.Size = New System.Drawing.Size(25, 30)
        Me.lblNo17.TabIndex = 1282
        Me.lblNo17.Text = "⑰"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))

    End Sub

End Class
