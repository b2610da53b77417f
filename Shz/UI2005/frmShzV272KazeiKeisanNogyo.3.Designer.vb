Partial Public Class frmShzV272KazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

    '注に: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'AgriTaxBusinessField2C
        '
        Me.AgriTaxBusinessField2C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.AgriTaxBusinessField2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.AgriTaxBusinessField2C.Value = Nothing
        '
        'JalnorexLine159
        '
        Me.JalnorexLine159.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine159.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine159.LineType = Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine159.Location = New System.Drawing.Point(381, 901)
        Me.JalnorexLine159.Name = "JalnorexLine159"
        Me.JalnorexLine159.Size = New System.Drawing.Size(162, 24)
        Me.JalnorexLine159.TabIndex = 1245
        Me.JalnorexLine159.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine40.Location = New System.Drawing.Point(380, 900)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(164, 26)
        Me.JalnorexLine40.TabIndex = 1246
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine155
        '
        Me.JalnorexLine155.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine155.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine155.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine155.Location = New System.Drawing.Point(543, 925)
        Me.JalnorexLine155.Name = "JalnorexLine155"
        Me.JalnorexLine155.Size = New System.Drawing.Size(164, 29)
        Me.JalnorexLine155.TabIndex = 1184
        Me.JalnorexLine155.TabStop = False
        '
        'JalnorexLine156
        '
        Me.JalnorexLine156.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine156.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine156.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine156.Location = New System.Drawing.Point(380, 925)
        Me.JalnorexLine156.Name = "JalnorexLine156"
        Me.JalnorexLine156.Size = New System.Drawing.Size(164, 29)
        Me.JalnorexLine156.TabIndex = 1183
        Me.JalnorexLine156.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(0, 235)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(708, 2)
        Me.JalnorexLine39.TabIndex = 1244
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine157
        '
        Me.JalnorexLine157.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine157.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine157.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine157.Location = New System.Drawing.Point(217, 925)
        Me.JalnorexLine157.Name = "JalnorexLine157"
        Me.JalnorexLine157.Size = New System.Drawing.Size(165, 29)
        Me.JalnorexLine157.TabIndex = 1182
        Me.JalnorexLine157.TabStop = False
        '
        'JalnorexLine195
        '
        Me.JalnorexLine195.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine195.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine195.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine195.LineWidth = 2
        Me.JalnorexLine195.Location = New System.Drawing.Point(706, -160)
        Me.JalnorexLine195.Name = "JalnorexLine195"
        Me.JalnorexLine195.Size = New System.Drawing.Size(2, 1113)
        Me.JalnorexLine195.TabIndex = 1243
        Me.JalnorexLine195.TabStop = False
        '
        'JalnorexLine194
        '
        Me.JalnorexLine194.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine194.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine194.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine194.LineWidth = 2
        Me.JalnorexLine194.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine194.Name = "JalnorexLine194"
        Me.JalnorexLine194.Size = New System.Drawing.Size(2, 954)
        Me.JalnorexLine194.TabIndex = 1242
        Me.JalnorexLine194.TabStop = False
        '
        'lblHanbaiKingaku
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHanbaiKingaku.Appearance = Appearance1
        Me.lblHanbaiKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHanbaiKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHanbaiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHanbaiKingaku.JustifyFull = True
        Me.lblHanbaiKingaku.Location = New System.Drawing.Point(43, 15)
        Me.lblHanbaiKingaku.Name = "lblHanbaiKingaku"
        Me.lblHanbaiKingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHanbaiKingaku.Size = New System.Drawing.Size(133, 20)
        Me.lblHanbaiKingaku.TabIndex = 839
        Me.lblHanbaiKingaku.Text = "販売金額"
        '
        'JalnorexLine187
        '
        Me.JalnorexLine187.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine187.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine187.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine187.Location = New System.Drawing.Point(34, -1)
        Me.JalnorexLine187.Name = "JalnorexLine187"
        Me.JalnorexLine187.Size = New System.Drawing.Size(151, 45)
        Me.JalnorexLine187.TabIndex = 1238
        Me.JalnorexLine187.TabStop = False
        '
        'JalnorexLine186
        '
        Me.JalnorexLine186.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine186.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine186.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine186.Location = New System.Drawing.Point(184, 115)
        Me.JalnorexLine186.Name = "JalnorexLine186"
        Me.JalnorexLine186.Size = New System.Drawing.Size(1, 25)
        Me.JalnorexLine186.TabIndex = 1237
        Me.JalnorexLine186.TabStop = False
        '
        'JalnorexLine185
        '
        Me.JalnorexLine185.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine185.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine185.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine185.Location = New System.Drawing.Point(35, 115)
        Me.JalnorexLine185.Name = "JalnorexLine185"
        Me.JalnorexLine185.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine185.TabIndex = 1236
        Me.JalnorexLine185.TabStop = False
        '
        'JalnorexLine184
        '
        Me.JalnorexLine184.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine184.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine184.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine184.Location = New System.Drawing.Point(35, 139)
        Me.JalnorexLine184.Name = "JalnorexLine184"
        Me.JalnorexLine184.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine184.TabIndex = 1235
        Me.JalnorexLine184.TabStop = False
        '
        'JalnorexLine183
        '
        Me.JalnorexLine183.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine183.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine183.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine183.Location = New System.Drawing.Point(35, 261)
        Me.JalnorexLine183.Name = "JalnorexLine183"
        Me.JalnorexLine183.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine183.TabIndex = 1234
        Me.JalnorexLine183.TabStop = False
        '
        'JalnorexLine182
        '
        Me.JalnorexLine182.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine182.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine182.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine182.Location = New System.Drawing.Point(35, 477)
        Me.JalnorexLine182.Name = "JalnorexLine182"
        Me.JalnorexLine182.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine182.TabIndex = 1233
        Me.JalnorexLine182.TabStop = False
        '
        'JalnorexLine181
        '
        Me.JalnorexLine181.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine181.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine181.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine181.Location = New System.Drawing.Point(35, 453)
        Me.JalnorexLine181.Name = "JalnorexLine181"
        Me.JalnorexLine181.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine181.TabIndex = 1232
        Me.JalnorexLine181.TabStop = False
        '
        'JalnorexLine180
        '
        Me.JalnorexLine180.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine180.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine180.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine180.Location = New System.Drawing.Point(35, 429)
        Me.JalnorexLine180.Name = "JalnorexLine180"
        Me.JalnorexLine180.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine180.TabIndex = 1231
        Me.JalnorexLine180.TabStop = False
        '
        'JalnorexLine179
        '
        Me.JalnorexLine179.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine179.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine179.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine179.Location = New System.Drawing.Point(35, 405)
        Me.JalnorexLine179.Name = "JalnorexLine179"
        Me.JalnorexLine179.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine179.TabIndex = 1230
        Me.JalnorexLine179.TabStop = False
        '
        'JalnorexLine178
        '
        Me.JalnorexLine178.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine178.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine178.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine178.Location = New System.Drawing.Point(35, 381)
        Me.JalnorexLine178.Name = "JalnorexLine178"
        Me.JalnorexLine178.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine178.TabIndex = 1229
        Me.JalnorexLine178.TabStop = False
        '
        'JalnorexLine177
        '
        Me.JalnorexLine177.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine177.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine177.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine177.Location = New System.Drawing.Point(35, 357)
        Me.JalnorexLine177.Name = "JalnorexLine177"
        Me.JalnorexLine177.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine177.TabIndex = 1228
        Me.JalnorexLine177.TabStop = False
        '
        'JalnorexLine176
        '
        Me.JalnorexLine176.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine176.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine176.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine176.Location = New System.Drawing.Point(35, 333)
        Me.JalnorexLine176.Name = "JalnorexLine176"
        Me.JalnorexLine176.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine176.TabIndex = 1227
        Me.JalnorexLine176.TabStop = False
        '
        'JalnorexLine175
        '
        Me.JalnorexLine175.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine175.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine175.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine175.Location = New System.Drawing.Point(35, 309)
        Me.JalnorexLine175.Name = "JalnorexLine175"
        Me.JalnorexLine175.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine175.TabIndex = 1226
        Me.JalnorexLine175.TabStop = False
        '
        'JalnorexLine174
        '
        Me.JalnorexLine174.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine174.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine174.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine174.Location = New System.Drawing.Point(35, 285)
        Me.JalnorexLine174.Name = "JalnorexLine174"
        Me.JalnorexLine174.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine174.TabIndex = 1225
        Me.JalnorexLine174.TabStop = False
        '
        'JalnorexLine173
        '
        Me.JalnorexLine173.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine173.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine173.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine173.Location = New System.Drawing.Point(35, 573)
        Me.JalnorexLine173.Name = "JalnorexLine173"
        Me.JalnorexLine173.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine173.TabIndex = 1224
        Me.JalnorexLine173.TabStop = False
        '
        'JalnorexLine172
        '
        Me.JalnorexLine172.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine172.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine172.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine172.Location = New System.Drawing.Point(35, 549)
        Me.JalnorexLine172.Name = "JalnorexLine172"
        Me.JalnorexLine172.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine172.TabIndex = 1223
        Me.JalnorexLine172.TabStop = False
        '
        'JalnorexLine171
        '
        Me.JalnorexLine171.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine171.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine171.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine171.Location = New System.Drawing.Point(35, 525)
        Me.JalnorexLine171.Name = "JalnorexLine171"
        Me.JalnorexLine171.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine171.TabIndex = 1222
        Me.JalnorexLine171.TabStop = False
        '
        'JalnorexLine170
        '
        Me.JalnorexLine170.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine170.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine170.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine170.Location = New System.Drawing.Point(35, 501)
        Me.JalnorexLine170.Name = "JalnorexLine170"
        Me.JalnorexLine170.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine170.TabIndex = 1221
        Me.JalnorexLine170.TabStop = False
        '
        'JalnorexLine169
        '
        Me.JalnorexLine169.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine169.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine169.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine169.Location = New System.Drawing.Point(35, 789)
        Me.JalnorexLine169.Name = "JalnorexLine169"
        Me.JalnorexLine169.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine169.TabIndex = 1220
        Me.JalnorexLine169.TabStop = False
        '
        'JalnorexLine168
        '
        Me.JalnorexLine168.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine168.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine168.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine168.Location = New System.Drawing.Point(35, 669)
        Me.JalnorexLine168.Name = "JalnorexLine168"
        Me.JalnorexLine168.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine168.TabIndex = 1219
        Me.JalnorexLine168.TabStop = False
        '
        'JalnorexLine167
        '
        Me.JalnorexLine167.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine167.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine167.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine167.Location = New System.Drawing.Point(35, 645)
        Me.JalnorexLine167.Name = "JalnorexLine167"
        Me.JalnorexLine167.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine167.TabIndex = 1218
        Me.JalnorexLine167.TabStop = False
        '
        'JalnorexLine166
        '
        Me.JalnorexLine166.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine166.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine166.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine166.Location = New System.Drawing.Point(35, 621)
        Me.JalnorexLine166.Name = "JalnorexLine166"
        Me.JalnorexLine166.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine166.TabIndex = 1217
        Me.JalnorexLine166.TabStop = False
        '
        'JalnorexLine165
        '
        Me.JalnorexLine165.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine165.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine165.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine165.Location = New System.Drawing.Point(35, 597)
        Me.JalnorexLine165.Name = "JalnorexLine165"
        Me.JalnorexLine165.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine165.TabIndex = 1216
        Me.JalnorexLine165.TabStop = False
        '
        'txtNogyoKazeiName27
        '
        Me.txtNogyoKazeiName27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazeiName27.HighlightText = True
        Me.txtNogyoKazeiName27.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNogyoKazeiName27.Location = New System.Drawing.Point(43, 695)
        Me.txtNogyoKazeiName27.MaxLength = 16
        Me.txtNogyoKazeiName27.Name = "txtNogyoKazeiName27"
        Me.txtNogyoKazeiName27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazeiName27.Size = New System.Drawing.Size(134, 21)
        Me.txtNogyoKazeiName27.TabIndex = 85
        Me.txtNogyoKazeiName27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazeiName27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtNogyoKazeiName28
        '
        Me.txtNogyoKazeiName28.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazeiName28.HighlightText = True
        Me.txtNogyoKazeiName28.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNogyoKazeiName28.Location = New System.Drawing.Point(43, 719)
        Me.txtNogyoKazeiName28.MaxLength = 16
        Me.txtNogyoKazeiName28.Name = "txtNogyoKazeiName28"
        Me.txtNogyoKazeiName28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazeiName28.Size = New System.Drawing.Size(134, 21)
        Me.txtNogyoKazeiName28.TabIndex = 89
        Me.txtNogyoKazeiName28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazeiName28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtNogyoKazeiName29
        '
        Me.txtNogyoKazeiName29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazeiName29.HighlightText = True
        Me.txtNogyoKazeiName29.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNogyoKazeiName29.Location = New System.Drawing.Point(43, 743)
        Me.txtNogyoKazeiName29.MaxLength = 16
        Me.txtNogyoKazeiName29.Name = "txtNogyoKazeiName29"
        Me.txtNogyoKazeiName29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazeiName29.Size = New System.Drawing.Size(134, 21)
        Me.txtNogyoKazeiName29.TabIndex = 93
        Me.txtNogyoKazeiName29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazeiName29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine164
        '
        Me.JalnorexLine164.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine164.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine164.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine164.Location = New System.Drawing.Point(34, 741)
        Me.JalnorexLine164.Name = "JalnorexLine164"
        Me.JalnorexLine164.Size = New System.Drawing.Size(151, 25)
        Me.JalnorexLine164.TabIndex = 1215
        Me.JalnorexLine164.TabStop = False
        '
        'JalnorexLine163
        '
        Me.JalnorexLine163.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine163.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine163.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine163.Location = New System.Drawing.Point(34, 717)
        Me.JalnorexLine163.Name = "JalnorexLine163"
        Me.JalnorexLine163.Size = New System.Drawing.Size(151, 25)
        Me.JalnorexLine163.TabIndex = 1214
        Me.JalnorexLine163.TabStop = False
        '
        'JalnorexLine162
        '
        Me.JalnorexLine162.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine162.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine162.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine162.Location = New System.Drawing.Point(34, 693)
        Me.JalnorexLine162.Name = "JalnorexLine162"
        Me.JalnorexLine162.Size = New System.Drawing.Size(151, 25)
        Me.JalnorexLine162.TabIndex = 1213
        Me.JalnorexLine162.TabStop = False
        '
        'txtNogyoKazeiMiseiC
        '
        Me.txtNogyoKazeiMiseiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazeiMiseiC.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtNogyoKazeiMiseiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazeiMiseiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazeiMiseiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazeiMiseiC.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazeiMiseiC.Location = New System.Drawing.Point(545, 117)
        Me.txtNogyoKazeiMiseiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazeiMiseiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazeiMiseiC.Name = "txtNogyoKazeiMiseiC"
        Me.txtNogyoKazeiMiseiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazeiMiseiC.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazeiMiseiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazeiMiseiC.TabIndex = 15
        Me.txtNogyoKazeiMiseiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNogyoKazeiMiseiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazeiMiseiC.Value = Nothing
        '
        'ExpenseLabel2
        '
        Me.ExpenseLabel2.AutoSize = True
        Me.ExpenseLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ExpenseLabel2.Location = New System.Drawing.Point(10, 704)
        Me.ExpenseLabel2.Name = "ExpenseLabel2"
        Me.ExpenseLabel2.Size = New System.Drawing.Size(21, 17)
        Me.ExpenseLabel2.TabIndex = 1197
        Me.ExpenseLabel2.Text = "費"
        '
        'ExpenseLabel1
        '
        Me.ExpenseLabel1.AutoSize = True
        Me.ExpenseLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ExpenseLabel1.Location = New System.Drawing.Point(10, 448)
        Me.ExpenseLabel1.Name = "ExpenseLabel1"
        Me.ExpenseLabel1.Size = New System.Drawing.Size(21, 17)
        Me.ExpenseLabel1.TabIndex = 1196
        Me.ExpenseLabel1.Text = "経"
        '
        'lblShunyuKingaku
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShunyuKingaku.Appearance = Appearance5
        Me.lblShunyuKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuKingaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShunyuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuKingaku.Location = New System.Drawing.Point(0, -1)
        Me.lblShunyuKingaku.Name = "lblShunyuKingaku"
        Me.lblShunyuKingaku.Size = New System.Drawing.Size(35, 238)
        Me.lblShunyuKingaku.TabIndex = 1195
        Me.lblShunyuKingaku.Text = "収" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'JalnorexLine153
        '
        Me.JalnorexLine153.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine153.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine153.LineType = Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine153.Location = New System.Drawing.Point(544, 904)
        Me.JalnorexLine153.Name = "JalnorexLine153"
        Me.JalnorexLine153.Size = New System.Drawing.Size(162, 21)
        Me.JalnorexLine153.TabIndex = 1188
        Me.JalnorexLine153.TabStop = False
        '
        'JalnorexLine154
        '
        Me.JalnorexLine154.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine154.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine154.LineType = Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine154.Location = New System.Drawing.Point(381, 862)
        Me.JalnorexLine154.Name = "JalnorexLine154"
        Me.JalnorexLine154.Size = New System.Drawing.Size(162, 38)
        Me.JalnorexLine154.TabIndex = 1187
        Me.JalnorexLine154.TabStop = False
        '
        'txtNogyoKazei35A
        '
        Me.txtNogyoKazei35A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei35A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei35A.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtNogyoKazei35A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei35A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei35A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei35A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei35A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei35A.Location = New System.Drawing.Point(219, 902)
        Me.txtNogyoKazei35A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei35A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei35A.Name = "txtNogyoKazei35A"
        Me.txtNogyoKazei35A.ReadOnly = True
        Me.txtNogyoKazei35A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei35A.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei35A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei35A.TabIndex = 112
        Me.txtNogyoKazei35A.TabStop = False
        Me.txtNogyoKazei35A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNogyoKazei35A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei35A.Value = Nothing
        '
        'JalnorexLine158
        '
        Me.JalnorexLine158.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine158.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine158.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine158.Location = New System.Drawing.Point(543, 900)
        Me.JalnorexLine158.Name = "JalnorexLine158"
        Me.JalnorexLine158.Size = New System.Drawing.Size(164, 26)
        Me.JalnorexLine158.TabIndex = 1181
        Me.JalnorexLine158.TabStop = False
        '
        'JalnorexLine160
        '
        Me.JalnorexLine160.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine160.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine160.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine160.Location = New System.Drawing.Point(217, 900)
        Me.JalnorexLine160.Name = "JalnorexLine160"
        Me.JalnorexLine160.Size = New System.Drawing.Size(164, 26)
        Me.JalnorexLine160.TabIndex = 1179
        Me.JalnorexLine160.TabStop = False
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine136.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine136.LineType = Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine136.Location = New System.Drawing.Point(544, 862)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(162, 38)
        Me.JalnorexLine136.TabIndex = 1178
        Me.JalnorexLine136.TabStop = False
        '
        'JalnorexLine138
        '
        Me.JalnorexLine138.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine138.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine138.LineType = Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine138.Location = New System.Drawing.Point(544, 838)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine138.TabIndex = 1176
        Me.JalnorexLine138.TabStop = False
        '
        'JalnorexLine139
        '
        Me.JalnorexLine139.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
