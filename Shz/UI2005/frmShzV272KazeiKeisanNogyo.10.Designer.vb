Partial Class frmShzV272KazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

#Region "フォーム デザイナーで生成されたコード"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblSyozairyohi
        '
        Me.lblSyozairyohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyozairyohi.JustifyFull = True
        Me.lblSyozairyohi.Location = New System.Drawing.Point(43, 409)
        Me.lblSyozairyohi.Name = "lblSyozairyohi"
        Me.lblSyozairyohi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSyozairyohi.Size = New System.Drawing.Size(133, 20)
        Me.lblSyozairyohi.TabIndex = 948
        Me.lblSyozairyohi.Text = "諸材料費"
        '
        'lblNoyakuEiseihiNo
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNoyakuEiseihiNo.Appearance = Appearance5
        Me.lblNoyakuEiseihiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNoyakuEiseihiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNoyakuEiseihiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoyakuEiseihiNo.Location = New System.Drawing.Point(184, 381)
        Me.lblNoyakuEiseihiNo.Name = "lblNoyakuEiseihiNo"
        Me.lblNoyakuEiseihiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNoyakuEiseihiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblNoyakuEiseihiNo.TabIndex = 947
        Me.lblNoyakuEiseihiNo.Text = "⑭"
        '
        'lblNoguhiNo
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNoguhiNo.Appearance = Appearance4
        Me.lblNoguhiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNoguhiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNoguhiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoguhiNo.Location = New System.Drawing.Point(184, 357)
        Me.lblNoguhiNo.Name = "lblNoguhiNo"
        Me.lblNoguhiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNoguhiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblNoguhiNo.TabIndex = 946
        Me.lblNoguhiNo.Text = "⑬"
        '
        'lblNoyakuEiseihi
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblNoyakuEiseihi.Appearance = Appearance7
        Me.lblNoyakuEiseihi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNoyakuEiseihi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNoyakuEiseihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoyakuEiseihi.JustifyFull = True
        Me.lblNoyakuEiseihi.Location = New System.Drawing.Point(43, 385)
        Me.lblNoyakuEiseihi.Name = "lblNoyakuEiseihi"
        Me.lblNoyakuEiseihi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNoyakuEiseihi.Size = New System.Drawing.Size(133, 20)
        Me.lblNoyakuEiseihi.TabIndex = 945
        Me.lblNoyakuEiseihi.Text = "農薬・衛生費"
        '
        'lblSiryohiNo
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblSiryohiNo.Appearance = Appearance2
        Me.lblSiryohiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSiryohiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSiryohiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiryohiNo.Location = New System.Drawing.Point(184, 333)
        Me.lblSiryohiNo.Name = "lblSiryohiNo"
        Me.lblSiryohiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiryohiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblSiryohiNo.TabIndex = 944
        Me.lblSiryohiNo.Text = "⑫"
        '
        'AgriLabel
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.AgriLabel.Appearance = Appearance6
        Me.AgriLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AgriLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.AgriLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriLabel.JustifyFull = True
        Me.AgriLabel.Location = New System.Drawing.Point(43, 361)
        Me.AgriLabel.Name = "lblNoguhi"
        Me.AgriLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AgriLabel.Size = New System.Drawing.Size(133, 20)
        Me.AgriLabel.TabIndex = 943
        Me.AgriLabel.Text = "農具費"
        '
        'lblSiryohi
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSiryohi.Appearance = Appearance3
        Me.lblSiryohi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSiryohi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSiryohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiryohi.JustifyFull = True
        Me.lblSiryohi.Location = New System.Drawing.Point(43, 337)
        Me.lblSiryohi.Name = "lblSiryohi"
        Me.lblSiryohi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiryohi.Size = New System.Drawing.Size(133, 20)
        Me.lblSiryohi.TabIndex = 937
        Me.lblSiryohi.Text = "飼料費"
        '
        'lblHiryohiNo
        '
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblHiryohiNo.Appearance = Appearance10
        Me.lblHiryohiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHiryohiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHiryohiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiryohiNo.Location = New System.Drawing.Point(184, 309)
        Me.lblHiryohiNo.Name = "lblHiryohiNo"
        Me.lblHiryohiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHiryohiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblHiryohiNo.TabIndex = 938
        Me.lblHiryohiNo.Text = "⑪"
        '
        'lblMototikuhiNo
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblMototikuhiNo.Appearance = Appearance11
        Me.lblMototikuhiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMototikuhiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMototikuhiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMototikuhiNo.Location = New System.Drawing.Point(184, 285)
        Me.lblMototikuhiNo.Name = "lblMototikuhiNo"
        Me.lblMototikuhiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMototikuhiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblMototikuhiNo.TabIndex = 942
        Me.lblMototikuhiNo.Text = "⑩"
        '
        'lblHiryohi
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblHiryohi.Appearance = Appearance8
        Me.lblHiryohi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHiryohi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHiryohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiryohi.JustifyFull = True
        Me.lblHiryohi.Location = New System.Drawing.Point(43, 313)
        Me.lblHiryohi.Name = "lblHiryohi"
        Me.lblHiryohi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHiryohi.Size = New System.Drawing.Size(133, 20)
        Me.lblHiryohi.TabIndex = 941
        Me.lblHiryohi.Text = "肥料費"
        '
        'lblShubyohiNo
        '
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblShubyohiNo.Appearance = Appearance9
        Me.lblShubyohiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShubyohiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShubyohiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShubyohiNo.Location = New System.Drawing.Point(184, 261)
        Me.lblShubyohiNo.Name = "lblShubyohiNo"
        Me.lblShubyohiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShubyohiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblShubyohiNo.TabIndex = 940
        Me.lblShubyohiNo.Text = "⑨"
        '
        'lblMototikuhi
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblMototikuhi.Appearance = Appearance12
        Me.lblMototikuhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMototikuhi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMototikuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMototikuhi.JustifyFull = True
        Me.lblMototikuhi.Location = New System.Drawing.Point(43, 289)
        Me.lblMototikuhi.Name = "lblMototikuhi"
        Me.lblMototikuhi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMototikuhi.Size = New System.Drawing.Size(133, 20)
        Me.lblMototikuhi.TabIndex = 939
        Me.lblMototikuhi.Text = "素畜費"
        '
        'lblSozeikokaNo
        '
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblSozeikokaNo.Appearance = Appearance15
        Me.lblSozeikokaNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSozeikokaNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSozeikokaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeikokaNo.Location = New System.Drawing.Point(184, 235)
        Me.lblSozeikokaNo.Name = "lblSozeikokaNo"
        Me.lblSozeikokaNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSozeikokaNo.Size = New System.Drawing.Size(34, 27)
        Me.lblSozeikokaNo.TabIndex = 938
        Me.lblSozeikokaNo.Text = "⑧"
        '
        'CategoryLabel
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.CategoryLabel.Appearance = Appearance13
        Me.CategoryLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CategoryLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.CategoryLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CategoryLabel.JustifyFull = True
        Me.CategoryLabel.Location = New System.Drawing.Point(43, 265)
        Me.CategoryLabel.Name = "lblShubyohi"
        Me.CategoryLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CategoryLabel.Size = New System.Drawing.Size(133, 20)
        Me.CategoryLabel.TabIndex = 937
        Me.CategoryLabel.Text = "種苗費"
        '
        'lblSozeikoka
        '
        Appearance14.BorderColor = System.Drawing.Color.Black
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblSozeikoka.Appearance = Appearance14
        Me.lblSozeikoka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSozeikoka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSozeikoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeikoka.JustifyFull = True
        Me.lblSozeikoka.Location = New System.Drawing.Point(43, 241)
        Me.lblSozeikoka.Name = "lblSozeikoka"
        Me.lblSozeikoka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSozeikoka.Size = New System.Drawing.Size(133, 20)
        Me.lblSozeikoka.TabIndex = 923
        Me.lblSozeikoka.Text = "租税公課"
        '
        'lblKeihi
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKeihi.Appearance = Appearance1
        Me.lblKeihi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeihi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeihi.Location = New System.Drawing.Point(1, 235)
        Me.lblKeihi.Name = "lblKeihi"
        Me.lblKeihi.Size = New System.Drawing.Size(34, 691)
        Me.lblKeihi.TabIndex = 922
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine38.Location = New System.Drawing.Point(544, 212)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine38.TabIndex = 920
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine37.Location = New System.Drawing.Point(381, 212)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine37.TabIndex = 919
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine36.Location = New System.Drawing.Point(544, 188)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine36.TabIndex = 918
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine35.Location = New System.Drawing.Point(381, 188)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine35.TabIndex = 917
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine34.Location = New System.Drawing.Point(544, 164)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(163, 23)
        Me.JalnorexLine34.TabIndex = 916
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine33.Location = New System.Drawing.Point(381, 164)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine33.TabIndex = 915
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine32.Location = New System.Drawing.Point(381, 116)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine32.TabIndex = 914
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine31.Location = New System.Drawing.Point(218, 116)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(161, 23)
        Me.JalnorexLine31.TabIndex = 913
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine27.Location = New System.Drawing.Point(381, 44)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(160, 23)
        Me.JalnorexLine27.TabIndex = 895
        Me.JalnorexLine27.TabStop = False
        '
        'txtNogyoKazei7A
        '
        Me.txtNogyoKazei7A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei7A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei7A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtNogyoKazei7A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei7A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei7A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei7A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei7A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei7A.Location = New System.Drawing.Point(219, 213)
        Me.txtNogyoKazei7A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei7A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei7A.Name = "txtNogyoKazei7A"
        Me.txtNogyoKazei7A.ReadOnly = True
        Me.txtNogyoKazei7A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei7A.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei7A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei7A.TabIndex = 25
        Me.txtNogyoKazei7A.TabStop = False
        Me.txtNogyoKazei7A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei7A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei7A.Value = Nothing
        '
        'txtNogyoKazei6A
        '
        Me.txtNogyoKazei6A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei6A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtNogyoKazei6A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei6A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei6A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei6A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei6A.Location = New System.Drawing.Point(219, 189)
        Me.txtNogyoKazei6A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei6A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei6A.Name = "txtNogyoKazei6A"
        Me.txtNogyoKazei6A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei6A.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei6A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei6A.TabIndex = 22
        Me.txtNogyoKazei6A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei6A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei6A.Value = Nothing
        '
        'txtNogyoKazei5A
        '
        Me.txtNogyoKazei5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei5A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtNogyoKazei5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei5A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei5A.Location = New System.Drawing.Point(219, 165)
        Me.txtNogyoKazei5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei5A.Name = "txtNogyoKazei5A"
        Me.txtNogyoKazei5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei5A.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei5A.TabIndex = 19
        Me.txtNogyoKazei5A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei5A.Value = Nothing
        '
        'txtNogyoKazei4C
        '
        Me.txtNogyoKazei4C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei4C.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtNogyoKazei4C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei4C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei4C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei4C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei4C.Location = New System.Drawing.Point(545, 141)
        Me.txtNogyoKazei4C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei4C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei4C.Name = "txtNogyoKazei4C"
        Me.txtNogyoKazei4C.ReadOnly = True
        Me.txtNogyoKazei4C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei4C.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei4C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei4C.TabIndex = 18
        Me.txtNogyoKazei4C.TabStop = False
        Me.txtNogyoKazei4C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei4C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei4C.Value = Nothing
        '
        'txtNogyoKazei4B
        '
        Me.txtNogyoKazei4B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei4B.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtNogyoKazei4B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei4B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei4B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei4B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei4B.Location = New System.Drawing.Point(382, 141)
        Me.txtNogyoKazei4B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei4B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei4B.Name = "txtNogyoKazei4B"
        Me.txtNogyoKazei4B.ReadOnly = True
        Me.txtNogyoKazei4B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei4B.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei4B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei4B.TabIndex = 17
        Me.txtNogyoKazei4B.TabStop = False
        Me.txtNogyoKazei4B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei4B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei4B.Value = Nothing
        '
        'txtNogyoKazei4A
        '
        Me.txtNogyoKazei4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei4A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtNogyoKazei4A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei4A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei4A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei4A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei4A.Location = New System.Drawing.Point(219, 141)
        Me.txtNogyoKazei4A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei4A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei4A.Name = "txtNogyoKazei4A"
        Me.txtNogyoKazei4A.ReadOnly = True
        Me.txtNogyoKazei4A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei4A.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei4A.TabIndex = 16
        Me.txtNogyoKazei4A.TabStop = False
        Me.txtNogyoKazei4A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei4A.Value = Nothing
        '
        'txtNogyoKazei3B
        '
        Me.txtNogyoKazei3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3B.ClearAction = GrapeCity.Win.Input.ClearAction.Text
    End Sub
#End Region

End Class
