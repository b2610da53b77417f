Partial Class frmShzV272KazeiKeisanJigyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblSozeikoka
        '
        Appearance107.BorderColor = System.Drawing.Color.Black
        Appearance107.TextHAlignAsString = "Center"
        Appearance107.TextVAlignAsString = "Middle"
        Me.lblSozeikoka.Appearance = Appearance107
        Me.lblSozeikoka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSozeikoka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSozeikoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeikoka.JustifyFull = True
        Me.lblSozeikoka.Location = New System.Drawing.Point(44, 184)
        Me.lblSozeikoka.Name = "lblSozeikoka"
        Me.lblSozeikoka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSozeikoka.Size = New System.Drawing.Size(133, 20)
        Me.lblSozeikoka.TabIndex = 923
        Me.lblSozeikoka.Text = "租　税　公　課"
        '
        'JalnorexLine149
        '
        Me.JalnorexLine149.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine149.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine149.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine149.Location = New System.Drawing.Point(35, 205)
        Me.JalnorexLine149.Name = "JalnorexLine149"
        Me.JalnorexLine149.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine149.TabIndex = 1234
        Me.JalnorexLine149.TabStop = False
        '
        'JalnorexLine148
        '
        Me.JalnorexLine148.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine148.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine148.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine148.Location = New System.Drawing.Point(35, 229)
        Me.JalnorexLine148.Name = "JalnorexLine148"
        Me.JalnorexLine148.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine148.TabIndex = 1233
        Me.JalnorexLine148.TabStop = False
        '
        'lblNidukuriUntin
        '
        Appearance108.BorderColor = System.Drawing.Color.Black
        Appearance108.TextHAlignAsString = "Center"
        Appearance108.TextVAlignAsString = "Middle"
        Me.lblNidukuriUntin.Appearance = Appearance108
        Me.lblNidukuriUntin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNidukuriUntin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNidukuriUntin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNidukuriUntin.JustifyFull = True
        Me.lblNidukuriUntin.Location = New System.Drawing.Point(44, 208)
        Me.lblNidukuriUntin.Name = "lblNidukuriUntin"
        Me.lblNidukuriUntin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNidukuriUntin.Size = New System.Drawing.Size(133, 20)
        Me.lblNidukuriUntin.TabIndex = 937
        Me.lblNidukuriUntin.Text = "荷 造　運　賃"
        '
        'JalnorexLine147
        '
        Me.JalnorexLine147.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine147.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine147.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine147.Location = New System.Drawing.Point(35, 253)
        Me.JalnorexLine147.Name = "JalnorexLine147"
        Me.JalnorexLine147.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine147.TabIndex = 1232
        Me.JalnorexLine147.TabStop = False
        '
        'lblSuidoKonetsuhi
        '
        Appearance109.BorderColor = System.Drawing.Color.Black
        Appearance109.TextHAlignAsString = "Center"
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblSuidoKonetsuhi.Appearance = Appearance109
        Me.lblSuidoKonetsuhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSuidoKonetsuhi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSuidoKonetsuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSuidoKonetsuhi.JustifyFull = True
        Me.lblSuidoKonetsuhi.Location = New System.Drawing.Point(44, 232)
        Me.lblSuidoKonetsuhi.Name = "lblSuidoKonetsuhi"
        Me.lblSuidoKonetsuhi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSuidoKonetsuhi.Size = New System.Drawing.Size(133, 20)
        Me.lblSuidoKonetsuhi.TabIndex = 939
        Me.lblSuidoKonetsuhi.Text = "水 道 光 熱 費"
        '
        'JalnorexLine146
        '
        Me.JalnorexLine146.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine146.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine146.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine146.Location = New System.Drawing.Point(35, 277)
        Me.JalnorexLine146.Name = "JalnorexLine146"
        Me.JalnorexLine146.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine146.TabIndex = 1231
        Me.JalnorexLine146.TabStop = False
        '
        'lblRyohiKotsuhi
        '
        Appearance110.BorderColor = System.Drawing.Color.Black
        Appearance110.TextHAlignAsString = "Center"
        Appearance110.TextVAlignAsString = "Middle"
        Me.lblRyohiKotsuhi.Appearance = Appearance110
        Me.lblRyohiKotsuhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRyohiKotsuhi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRyohiKotsuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRyohiKotsuhi.JustifyFull = True
        Me.lblRyohiKotsuhi.Location = New System.Drawing.Point(44, 256)
        Me.lblRyohiKotsuhi.Name = "lblRyohiKotsuhi"
        Me.lblRyohiKotsuhi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRyohiKotsuhi.Size = New System.Drawing.Size(133, 20)
        Me.lblRyohiKotsuhi.TabIndex = 941
        Me.lblRyohiKotsuhi.Text = "旅 費 交 通 費"
        '
        'JalnorexLine145
        '
        Me.JalnorexLine145.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine145.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine145.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine145.Location = New System.Drawing.Point(35, 301)
        Me.JalnorexLine145.Name = "JalnorexLine145"
        Me.JalnorexLine145.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine145.TabIndex = 1230
        Me.JalnorexLine145.TabStop = False
        '
        'lblTsusinhi
        '
        Appearance111.BorderColor = System.Drawing.Color.Black
        Appearance111.TextHAlignAsString = "Center"
        Appearance111.TextVAlignAsString = "Middle"
        Me.lblTsusinhi.Appearance = Appearance111
        Me.lblTsusinhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsusinhi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTsusinhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusinhi.JustifyFull = True
        Me.lblTsusinhi.Location = New System.Drawing.Point(44, 280)
        Me.lblTsusinhi.Name = "lblTsusinhi"
        Me.lblTsusinhi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTsusinhi.Size = New System.Drawing.Size(133, 20)
        Me.lblTsusinhi.TabIndex = 937
        Me.lblTsusinhi.Text = "通　　 信　　 費"
        '
        'JalnorexLine143
        '
        Me.JalnorexLine143.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine143.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine143.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine143.Location = New System.Drawing.Point(35, 325)
        Me.JalnorexLine143.Name = "JalnorexLine143"
        Me.JalnorexLine143.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine143.TabIndex = 1228
        Me.JalnorexLine143.TabStop = False
        '
        'lblKokokuSendenhi
        '
        Appearance112.BorderColor = System.Drawing.Color.Black
        Appearance112.TextHAlignAsString = "Center"
        Appearance112.TextVAlignAsString = "Middle"
        Me.lblKokokuSendenhi.Appearance = Appearance112
        Me.lblKokokuSendenhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKokokuSendenhi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKokokuSendenhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokokuSendenhi.JustifyFull = True
        Me.lblKokokuSendenhi.Location = New System.Drawing.Point(44, 304)
        Me.lblKokokuSendenhi.Name = "lblKokokuSendenhi"
        Me.lblKokokuSendenhi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKokokuSendenhi.Size = New System.Drawing.Size(133, 20)
        Me.lblKokokuSendenhi.TabIndex = 943
        Me.lblKokokuSendenhi.Text = "広 告 宣 伝 費"
        '
        'JalnorexLine142
        '
        Me.JalnorexLine142.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine142.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine142.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine142.Location = New System.Drawing.Point(35, 349)
        Me.JalnorexLine142.Name = "JalnorexLine142"
        Me.JalnorexLine142.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine142.TabIndex = 1227
        Me.JalnorexLine142.TabStop = False
        '
        'lblSettaiKosaihi
        '
        Appearance113.BorderColor = System.Drawing.Color.Black
        Appearance113.TextHAlignAsString = "Center"
        Appearance113.TextVAlignAsString = "Middle"
        Me.lblSettaiKosaihi.Appearance = Appearance113
        Me.lblSettaiKosaihi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSettaiKosaihi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSettaiKosaihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSettaiKosaihi.JustifyFull = True
        Me.lblSettaiKosaihi.Location = New System.Drawing.Point(44, 328)
        Me.lblSettaiKosaihi.Name = "lblSettaiKosaihi"
        Me.lblSettaiKosaihi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSettaiKosaihi.Size = New System.Drawing.Size(133, 20)
        Me.lblSettaiKosaihi.TabIndex = 945
        Me.lblSettaiKosaihi.Text = "接 待 交 際 費"
        '
        'JalnorexLine141
        '
        Me.JalnorexLine141.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine141.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine141.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine141.Location = New System.Drawing.Point(35, 373)
        Me.JalnorexLine141.Name = "JalnorexLine141"
        Me.JalnorexLine141.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine141.TabIndex = 1226
        Me.JalnorexLine141.TabStop = False
        '
        'lblSongaiHokenryo
        '
        Appearance114.BorderColor = System.Drawing.Color.Black
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Middle"
        Me.lblSongaiHokenryo.Appearance = Appearance114
        Me.lblSongaiHokenryo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSongaiHokenryo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSongaiHokenryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSongaiHokenryo.JustifyFull = True
        Me.lblSongaiHokenryo.Location = New System.Drawing.Point(44, 352)
        Me.lblSongaiHokenryo.Name = "lblSongaiHokenryo"
        Me.lblSongaiHokenryo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSongaiHokenryo.Size = New System.Drawing.Size(133, 20)
        Me.lblSongaiHokenryo.TabIndex = 948
        Me.lblSongaiHokenryo.Text = "損 害 保 険 料"
        '
        'JalnorexLine140
        '
        Me.JalnorexLine140.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine140.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine140.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine140.Location = New System.Drawing.Point(35, 397)
        Me.JalnorexLine140.Name = "JalnorexLine140"
        Me.JalnorexLine140.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine140.TabIndex = 1225
        Me.JalnorexLine140.TabStop = False
        '
        'lblShuzenhi
        '
        Appearance115.BorderColor = System.Drawing.Color.Black
        Appearance115.TextHAlignAsString = "Center"
        Appearance115.TextVAlignAsString = "Middle"
        Me.lblShuzenhi.Appearance = Appearance115
        Me.lblShuzenhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuzenhi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShuzenhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuzenhi.JustifyFull = True
        Me.lblShuzenhi.Location = New System.Drawing.Point(44, 376)
        Me.lblShuzenhi.Name = "lblShuzenhi"
        Me.lblShuzenhi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShuzenhi.Size = New System.Drawing.Size(133, 20)
        Me.lblShuzenhi.TabIndex = 950
        Me.lblShuzenhi.Text = "修　　 繕　　 費"
        '
        'JalnorexLine139
        '
        Me.JalnorexLine139.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine139.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine139.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine139.Location = New System.Drawing.Point(35, 421)
        Me.JalnorexLine139.Name = "JalnorexLine139"
        Me.JalnorexLine139.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine139.TabIndex = 1224
        Me.JalnorexLine139.TabStop = False
        '
        'lblSyomohinhi
        '
        Appearance116.BorderColor = System.Drawing.Color.Black
        Appearance116.TextHAlignAsString = "Center"
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblSyomohinhi.Appearance = Appearance116
        Me.lblSyomohinhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSyomohinhi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSyomohinhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyomohinhi.JustifyFull = True
        Me.lblSyomohinhi.Location = New System.Drawing.Point(44, 400)
        Me.lblSyomohinhi.Name = "lblSyomohinhi"
        Me.lblSyomohinhi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSyomohinhi.Size = New System.Drawing.Size(133, 20)
        Me.lblSyomohinhi.TabIndex = 953
        Me.lblSyomohinhi.Text = "消　耗　品　費"
        '
        'JalnorexLine138
        '
        Me.JalnorexLine138.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine138.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine138.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine138.Location = New System.Drawing.Point(35, 445)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine138.TabIndex = 1223
        Me.JalnorexLine138.TabStop = False
        '
        'lblGenkasyokyakuhi
        '
        Appearance117.BorderColor = System.Drawing.Color.Black
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblGenkasyokyakuhi.Appearance = Appearance117
        Me.lblGenkasyokyakuhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkasyokyakuhi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenkasyokyakuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkasyokyakuhi.JustifyFull = True
        Me.lblGenkasyokyakuhi.Location = New System.Drawing.Point(44, 424)
        Me.lblGenkasyokyakuhi.Name = "lblGenkasyokyakuhi"
        Me.lblGenkasyokyakuhi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGenkasyokyakuhi.Size = New System.Drawing.Size(133, 20)
        Me.lblGenkasyokyakuhi.TabIndex = 957
        Me.lblGenkasyokyakuhi.Text = "減 価 償 却 費"
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine137.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine137.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine137.Location = New System.Drawing.Point(35, 469)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine137.TabIndex = 1222
        Me.JalnorexLine137.TabStop = False
        '
        'lblFukuriKoseihi
        '
        Appearance118.BorderColor = System.Drawing.Color.Black
        Appearance118.TextHAlignAsString = "Center"
        Appearance118.TextVAlignAsString = "Middle"
        Me.lblFukuriKoseihi.Appearance = Appearance118
        Me.lblFukuriKoseihi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukuriKoseihi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFukuriKoseihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukuriKoseihi.JustifyFull = True
        Me.lblFukuriKoseihi.Location = New System.Drawing.Point(44, 448)
        Me.lblFukuriKoseihi.Name = "lblFukuriKoseihi"
        Me.lblFukuriKoseihi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFukuriKoseihi.Size = New System.Drawing.Size(133, 20)
        Me.lblFukuriKoseihi.TabIndex = 949
        Me.lblFukuriKoseihi.Text = "福 利 厚 生 費"
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine136.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine136.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine136.Location = New System.Drawing.Point(35, 493)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine136.TabIndex = 1221
        Me.JalnorexLine136.TabStop = False
        '
        'lblKyuryoTingin
        '
        Appearance119.BorderColor = System.Drawing.Color.Black
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblKyuryoTingin.Appearance = Appearance119
        Me.lblKyuryoTingin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyuryoTingin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKyuryoTingin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuryoTingin.JustifyFull = True
        Me.lblKyuryoTingin.Location = New System.Drawing.Point(44, 472)
        Me.lblKyuryoTingin.Name = "lblKyuryoTingin"
        Me.lblKyuryoTingin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKyuryoTingin.Size = New System.Drawing.Size(133, 20)
        Me.lblKyuryoTingin.TabIndex = 955
        Me.lblKyuryoTingin.Text = "給　料　賃　金"
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine99.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine99.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine99.Location = New System.Drawing.Point(35, 517)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine99.TabIndex = 1220
        Me.JalnorexLine99.TabStop = False
        '
        'lblGaityuKotin
        '
        Appearance120.BorderColor = System.Drawing.Color.Black
        Appearance120.TextHAlignAsString = "Center"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblGaityuKotin.Appearance = Appearance120
        Me.lblGaityuKotin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGaityuKotin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGaityuKotin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaityuKotin.JustifyFull = True
        Me.lblGaityuKotin.Location = New System.Drawing.Point(44, 497)
        Me.lblGaityuKotin.Name = "lblGaityuKotin"
        Me.lblGaityuKotin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGaityuKotin.Size = New System.Drawing.Size(133, 20)
        Me.lblGaityuKotin.TabIndex = 959
        Me.lblGaityuKotin.Text = "外　注　工　賃"
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine98.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine98.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine98.Location = New System.Drawing.Point(35, 541)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine98.TabIndex = 1219
        Me.JalnorexLine98.TabStop = False
        '
        'lblRisiWaribikiryo
        '
        Appearance121.BorderColor = System.Drawing.Color.Black
        Appearance121.TextHAlignAsString = "Center"
        Appearance121.TextVAlignAsString = "Middle"
        Me.lblRisiWaribikiryo.Appearance = Appearance121
        Me.lblRisiWaribikiryo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRisiWaribikiryo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRisiWaribikiryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRisiWaribikiryo.JustifyFull = True
        Me.lblRisiWaribikiryo.Location = New System.Drawing.Point(44, 521)
        Me.lblRisiWaribikiryo.Name = "lblRisiWaribikiryo"
        Me.lblRisiWaribikiryo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRisiWaribikiryo.Size = New System.Drawing.Size(133, 20)
        Me.lblRisiWaribikiryo.TabIndex = 966
        Me.lblRisiWaribikiryo.Text = "利 子 割 引 料"
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine81.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine81.Location = New System.Drawing.Point(35, 565)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine81.TabIndex = 1218
        Me.JalnorexLine81.TabStop = False
        '
        'lblTidaiYatin
        '
        Appearance122.BorderColor = System.Drawing.Color.Black
        Appearance122.TextHAlignAsString = "Center"
        Appearance122.TextVAlignAsString = "Middle"
        Me.lblTidaiYatin.Appearance = Appearance122
        Me.lblTidaiYatin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTidaiYatin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTidaiYatin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTidaiYatin.JustifyFull = True
        Me.lblTidaiYatin.Location = New System.Drawing.Point(44, 545)
        Me.lblTidaiYatin.Name = "lblTidaiYatin"
        Me.lblTidaiYatin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTidaiYatin.Size = New System.Drawing.Size(132, 20)
        Me.lblTidaiYatin.TabIndex = 963
        Me.lblTidaiYatin.Text = "地   代   家   賃"
        '
        'lblKasidaoraekin
        '
        Appearance123.BorderColor = System.Drawing.Color.Black
        Appearance123.TextHAlignAsString = "Center"
        Appearance123.TextVAlignAsString = "Middle"
        Me.lblKasidaoraekin.Appearance = Appearance123
        Me.lblKasidaoraekin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKasidaoraekin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKasidaoraekin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasidaoraekin.JustifyFull = True
        Me.lblKasidaoraekin.Location = New System.Drawing.Point(44, 568)
        Me.lblKasidaoraekin.Name = "lblKasidaoraekin"
        Me.lblKasidaoraekin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKasidaoraekin.Size = New System.Drawing.Size(132, 20)
        Me.lblKasidaoraekin.TabIndex = 969
        Me.lblKasidaoraekin.Text = "貸　　 倒　　 金"
        '
        'txtJigyoKazeiName30
        '
        Me.txtJigyoKazeiName30.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName30.HighlightText = True
        Me.txtJigyoKazeiName30.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName30.Location = New System.Drawing.Point(43, 711)
        Me.txtJigyoKazeiName30.MaxLength = 16
        Me.txtJigyoKazeiName30.Name = "txtJigyoKazeiName30"
        Me.txtJigyoKazeiName30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazeiName30.Size = New System.Drawing.Size(134, 21)
        Me.txtJigyoKazeiName30.TabIndex = 93
        Me.txtJigyoKazeiName30.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName30.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtJigyoKazeiName29
        '
        Me.txtJigyoKazeiName29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName29.HighlightText = True
        Me.txtJigyoKazeiName29.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName29.Location = New System.Drawing.Point(43, 687)
        Me.txtJigyoKazeiName29.MaxLength = 16
        Me.txtJigyoKazeiName29.Name = "txtJigyoKazeiName29"
        Me.txtJigyoKazeiName29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazeiName29.Size = New System.Drawing.Size(134, 21)
        Me.txtJigyoKazeiName29.TabIndex = 89
        Me.txtJigyoKazeiName29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine77.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine77.Location = New System.Drawing.Point(35, 709)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(150, 25)
        Me.JalnorexLine77.TabIndex = 1216
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine76.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine76.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine76.Location = New System.Drawing.Point(35, 685)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(150, 25)
        Me.JalnorexLine76.TabIndex = 1215
        Me.JalnorexLine76.TabStop = False
        '
        'txtJigyoKazeiName28
        '
        Me.txtJigyoKazeiName28.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName28.HighlightText = True
        Me.txtJigyoKazeiName28.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName28.Location = New System.Drawing.Point(43, 663)
        Me.txtJigyoKazeiName28.MaxLength = 16
        Me.txtJigyoKazeiName28.Name = "txtJigyoKazeiName28"
        Me.txtJigyoKazeiName28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazeiName28.Size = New System.Drawing.Size(134, 21)
        Me.txtJigyoKazeiName28.TabIndex = 85
        Me.txtJigyoKazeiName28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtJigyoKazeiName27
        '
        Me.txtJigyoKazeiName27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName27.HighlightText = True
        Me.txtJigyoKazeiName27.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName27.Location = New System.Drawing.Point(43, 639)
        Me.txtJigyoKazeiName27.MaxLength = 16
        Me.txtJigyoKazeiName27.Name = "txtJigyoKazeiName27"
        Me.txtJigyoKazeiName27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazeiName27.Size = New System.Drawing.Size(134, 21)
        Me.txtJigyoKazeiName27.TabIndex = 81
        Me.txtJigyoKazeiName27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtJigyoKazeiName26
        '
        Me.txtJigyoKazeiName26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName26.HighlightText = True
        Me.txtJigyoKazeiName26.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName26.Location = New System.Drawing.Point(43, 615)
        Me.txtJigyoKazeiName26.MaxLength = 16
        Me.txtJigyoKazeiName26.Name = "txtJigyoKazeiName26"
        Me.txtJigyoKazeiName26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazeiName26.Size = New System.Drawing.Size(134, 21)
        Me.txtJigyoKazeiName26.TabIndex = 77
        Me.txtJigyoKazeiName26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine64.Location = New System.Drawing.Point(35, 661)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(150, 25)
        Me.JalnorexLine64.TabIndex = 1214
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine55.Location = New System.Drawing.Point(35, 637)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(150, 25)
        Me.JalnorexLine55.TabIndex = 1213
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine54.Location = New System.Drawing.Point(35, 613)
        Me.JalnorexLine54.Name = "JalnorexLine54"
    End Sub

End Class
