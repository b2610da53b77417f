Partial Class frmShz10PerT05x01x
    Inherits frmShz8PerTreePageBase

  '''<summary>lblKingaku6_2Yen</summary>
  Protected WithEvents lblKingaku6_2Yen As Framework.UI.JalnorexLabel

  '''<summary>lblKingaku6_1Yen</summary>
  Protected WithEvents lblKingaku6_1Yen As Framework.UI.JalnorexLabel

  '''<summary>txtKingaku7</summary>
  Protected WithEvents txtKingaku7 As Framework.UI.JalnorexNumericEditor

  '''<summary>lblKingaku7No</summary>
  Protected WithEvents lblKingaku7No As Framework.UI.JalnorexLabel

  '''<summary>lblKazeiUriageRate5No</summary>
  Protected WithEvents lblKazeiUriageRate5No As Framework.UI.JalnorexLabel

  '''<summary>lblKingaku1No</summary>
  Protected WithEvents lblKingaku1No As Framework.UI.JalnorexLabel

  '''<summary>JalnorexLine36</summary>
  Protected WithEvents JalnorexLine36 As Framework.UI.JalnorexLine

  '''<summary>lblTotal</summary>
  Protected WithEvents lblTotal As Framework.UI.JalnorexLabel

  '''<summary>lblJigyokbnCalc</summary>
  Protected WithEvents lblJigyokbnCalc As Framework.UI.JalnorexLabel

  '''<summary>JalnorexLine27</summary>
  Protected WithEvents JalnorexLine27 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine107</summary>
  Protected WithEvents JalnorexLine107 As Framework.UI.JalnorexLine

  '''<summary>lblKingaku1_1Yen</summary>
  Protected WithEvents lblKingaku1_1Yen As Framework.UI.JalnorexLabel

  '''<summary>lblKingaku4No</summary>
  Protected WithEvents lblKingaku4No As Framework.UI.JalnorexLabel

  '''<summary>lblKingaku3No</summary>
  Protected WithEvents lblKingaku3No As Framework.UI.JalnorexLabel

  '''<summary>lblEigyoDateNo</summary>
  Protected WithEvents lblEigyoDateNo As Framework.UI.JalnorexLabel

  '''<summary>JalnorexLine34</summary>
  Protected WithEvents JalnorexLine34 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine35</summary>
  Protected WithEvents JalnorexLine35 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine41</summary>
  Protected WithEvents JalnorexLine41 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine43</summary>
  Protected WithEvents JalnorexLine43 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine44</summary>
  Protected WithEvents JalnorexLine44 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine45</summary>
  Protected WithEvents JalnorexLine45 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine46</summary>
  Protected WithEvents JalnorexLine46 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine47</summary>
  Protected WithEvents JalnorexLine47 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine48</summary>
  Protected WithEvents JalnorexLine48 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine49</summary>
  Protected WithEvents JalnorexLine49 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine50</summary>
  Protected WithEvents JalnorexLine50 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine51</summary>
  Protected WithEvents JalnorexLine51 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine52</summary>
  Protected WithEvents JalnorexLine52 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine53</summary>
  Protected WithEvents JalnorexLine53 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine54</summary>
  Protected WithEvents JalnorexLine54 As Framework.UI.JalnorexLine

  '''<summary>lblEigyoDate1x2</summary>
  Protected WithEvents lblEigyoDate1x2 As Framework.UI.JalnorexLabel

  '''<summary>lblEigyoDate1x3</summary>
  Protected WithEvents lblEigyoDate1x3 As Framework.UI.JalnorexLabel

  '''<summary>lblEigyoDate1x1</summary>
  Protected WithEvents lblEigyoDate1x1 As Framework.UI.JalnorexLabel

  '''<summary>lblKingaku6x2</summary>
  Protected WithEvents lblKingaku6x2 As Framework.UI.JalnorexLabel

  '''<summary>lblKingaku6x3</summary>
  Protected WithEvents lblKingaku6x3 As Framework.UI.JalnorexLabel

  '''<summary>lblKingaku7x2</summary>
  Protected WithEvents lblKingaku7x2 As Framework.UI.JalnorexLabel

  '''<summary>lblKingaku7x3</summary>
  Protected WithEvents lblKingaku7x3 As Framework.UI.JalnorexLabel

  '''<summary>lblKingaku7x4</summary>
  Protected WithEvents lblKingaku7x4 As Framework.UI.JalnorexLabel

  '''<summary>lblKingaku7x5</summary>
  Protected WithEvents lblKingaku7x5 As Framework.UI.JalnorexLabel

  '''<summary>lblKingaku3x2</summary>
  Protected WithEvents lblKingaku3x2 As Framework.UI.JalnorexLabel

  '''<summary>lblKazeiUriageRate5_1x2</summary>
  Protected WithEvents lblKazeiUriageRate5_1x2 As Framework.UI.JalnorexLabel

  '''<summary>lblJigyoName1</summary>
  Protected WithEvents lblJigyoName1 As Framework.UI.JalnorexLabel

  '''<summary>lblEigyoDate2x2</summary>
  Protected WithEvents lblEigyoDate2x2 As Framework.UI.JalnorexLabel

  '''<summary>lblEigyoDate2x3</summary>
  Protected WithEvents lblEigyoDate2x3 As Framework.UI.JalnorexLabel

  '''<summary>lblEigyoDate3x2</summary>
  Protected WithEvents lblEigyoDate3x2 As Framework.UI.JalnorexLabel

  '''<summary>lblEigyoDate3x3</summary>
  Protected WithEvents lblEigyoDate3x3 As Framework.UI.JalnorexLabel

  '''<summary>lblKingaku6No</summary>
  Protected WithEvents lblKingaku6No As Framework.UI.JalnorexLabel

  '''<summary>lblKazeiUriageRate5_3x1</summary>
  Protected WithEvents lblKazeiUriageRate5_3x1 As Framework.UI.JalnorexLabel

  '''<summary>lblKazeiUriageRate5_2x1</summary>
  Protected WithEvents lblKazeiUriageRate5_2x1 As Framework.UI.JalnorexLabel

  '''<summary>lblKazeiUriageRate5_1x1</summary>
  Protected WithEvents lblKazeiUriageRate5_1x1 As Framework.UI.JalnorexLabel

  '''<summary>JalnorexLine55</summary>
  Protected WithEvents JalnorexLine55 As Framework.UI.JalnorexLine

  '''<summary>JalnorexLine7</summary>
  Protected WithEvents JalnorexLine7 As Framework.UI.JalnorexLine

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKingaku6_2Yen
        '
        Me.lblKingaku6_2Yen.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku6_2Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku6_2Yen.Location = New System.Drawing.Point(661, 461)
        Me.lblKingaku6_2Yen.Name = "lblKingaku6_2Yen"
        Me.lblKingaku6_2Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku6_2Yen.TabIndex = 1817
        Me.lblKingaku6_2Yen.Text = "円"
        '
        'lblKingaku6_1Yen
        '
        Me.lblKingaku6_1Yen.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku6_1Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku6_1Yen.Location = New System.Drawing.Point(448, 461)
        Me.lblKingaku6_1Yen.Name = "lblKingaku6_1Yen"
        Me.lblKingaku6_1Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku6_1Yen.TabIndex = 1816
        Me.lblKingaku6_1Yen.Text = "円"
        '
        'txtKingaku7
        '
        Me.txtKingaku7.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku7.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingaku7.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7.Location = New System.Drawing.Point(926, 564)
        Me.txtKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku7.Name = "txtKingaku7"
        Me.txtKingaku7.ReadOnly = True
        Me.txtKingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku7.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7.TabIndex = 33
        Me.txtKingaku7.TabStop = False
        Me.txtKingaku7.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKingaku7.Value = Nothing
        '
        'lblKingaku7No
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKingaku7No.Appearance = Appearance1
        Me.lblKingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku7No.Location = New System.Drawing.Point(235, 536)
        Me.lblKingaku7No.Name = "lblKingaku7No"
        Me.lblKingaku7No.Size = New System.Drawing.Size(20, 78)
        Me.lblKingaku7No.TabIndex = 1801
        Me.lblKingaku7No.Text = "⑦"
        '
        'lblKazeiUriageRate5No
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate5No.Appearance = Appearance2
        Me.lblKazeiUriageRate5No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageRate5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate5No.Location = New System.Drawing.Point(235, 378)
        Me.lblKazeiUriageRate5No.Name = "lblKazeiUriageRate5No"
        Me.lblKazeiUriageRate5No.Size = New System.Drawing.Size(20, 78)
        Me.lblKazeiUriageRate5No.TabIndex = 1799
        Me.lblKazeiUriageRate5No.Text = "⑤"
        '
        'lblKingaku1No
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKingaku1No.Appearance = Appearance3
        Me.lblKingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku1No.Location = New System.Drawing.Point(235, 60)
        Me.lblKingaku1No.Name = "lblKingaku1No"
        Me.lblKingaku1No.Size = New System.Drawing.Size(20, 78)
        Me.lblKingaku1No.TabIndex = 11
        Me.lblKingaku1No.Text = "①"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine36.LineType = CType(2, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine36.Location = New System.Drawing.Point(233, 59)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 560)
        Me.JalnorexLine36.TabIndex = 1798
        Me.JalnorexLine36.TabStop = False
        '
        'lblTotal
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTotal.Appearance = Appearance4
        Me.lblTotal.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal.JustifyPaddingLeft = 1
        Me.lblTotal.JustifyPaddingRight = 1
        Me.lblTotal.Location = New System.Drawing.Point(900, 33)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(203, 20)
        Me.lblTotal.TabIndex = 1785
        Me.lblTotal.Text = "合　　計"
        '
        'lblJigyokbnCalc
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblJigyokbnCalc.Appearance = Appearance5
        Me.lblJigyokbnCalc.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblJigyokbnCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyokbnCalc.JustifyFull = True
        Me.lblJigyokbnCalc.JustifyPaddingLeft = 200
        Me.lblJigyokbnCalc.JustifyPaddingRight = 200
        Me.lblJigyokbnCalc.Location = New System.Drawing.Point(258, 4)
        Me.lblJigyokbnCalc.Name = "lblJigyokbnCalc"
        Me.lblJigyokbnCalc.Size = New System.Drawing.Size(830, 22)
        Me.lblJigyokbnCalc.TabIndex = 1783
        Me.lblJigyokbnCalc.Text = "事業の区分ごとの計算"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = CType(1, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine27.Location = New System.Drawing.Point(256, 26)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(850, 1)
        Me.JalnorexLine27.TabIndex = 1782
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.LineType = CType(1, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine107.Location = New System.Drawing.Point(41, 138)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(1078, 1)
        Me.JalnorexLine107.TabIndex = 1777
        Me.JalnorexLine107.TabStop = False
        '
        'lblKingaku1_1Yen
        '
        Me.lblKingaku1_1Yen.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku1_1Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku1_1Yen.Location = New System.Drawing.Point(448, 64)
        Me.lblKingaku1_1Yen.Name = "lblKingaku1_1Yen"
        Me.lblKingaku1_1Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku1_1Yen.TabIndex = 1774
        Me.lblKingaku1_1Yen.Text = "円"
        '
        'lblKingaku4No
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKingaku4No.Appearance = Appearance6
        Me.lblKingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku4No.Location = New System.Drawing.Point(235, 299)
        Me.lblKingaku4No.Name = "lblKingaku4No"
        Me.lblKingaku4No.Size = New System.Drawing.Size(20, 78)
        Me.lblKingaku4No.TabIndex = 33
        Me.lblKingaku4No.Text = "④"
        '
        'lblKingaku3No
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKingaku3No.Appearance = Appearance7
        Me.lblKingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku3No.Location = New System.Drawing.Point(235, 218)
        Me.lblKingaku3No.Name = "lblKingaku3No"
        Me.lblKingaku3No.Size = New System.Drawing.Size(20, 78)
        Me.lblKingaku3No.TabIndex = 25
        Me.lblKingaku3No.Text = "③"
        '
        'lblEigyoDateNo
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblEigyoDateNo.Appearance = Appearance8
        Me.lblEigyoDateNo.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblEigyoDateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEigyoDateNo.Location = New System.Drawing.Point(235, 138)
        Me.lblEigyoDateNo.Name = "lblEigyoDateNo"
        Me.lblEigyoDateNo.Size = New System.Drawing.Size(20, 78)
        Me.lblEigyoDateNo.TabIndex = 18
        Me.lblEigyoDateNo.Text = "②"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = CType(1, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine34.Location = New System.Drawing.Point(41, 377)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1078, 1)
        Me.JalnorexLine34.TabIndex = 68
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = CType(1, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine35.Location = New System.Drawing.Point(41, 297)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1078, 1)
        Me.JalnorexLine35.TabIndex = 67
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = CType(1, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine41.Location = New System.Drawing.Point(41, 217)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1078, 1)
        Me.JalnorexLine41.TabIndex = 63
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine43.LineType = CType(2, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine43.Location = New System.Drawing.Point(895, 26)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 592)
        Me.JalnorexLine43.TabIndex = 55
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine44.LineType = CType(2, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine44.Location = New System.Drawing.Point(682, 26)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 592)
        Me.JalnorexLine44.TabIndex = 54
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine45.LineType = CType(2, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine45.Location = New System.Drawing.Point(469, 26)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 592)
        Me.JalnorexLine45.TabIndex = 53
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine46.LineType = CType(2, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine46.Location = New System.Drawing.Point(256, 1)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 618)
        Me.JalnorexLine46.TabIndex = 51
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = CType(1, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 59)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1119, 1)
        Me.JalnorexLine47.TabIndex = 52
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine48.LineType = CType(2, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine48.LineWidth = 2
        Me.JalnorexLine48.Location = New System.Drawing.Point(1105, 2)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(2, 696)
        Me.JalnorexLine48.TabIndex = 11
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine49.LineType = CType(1, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine49.LineWidth = 2
        Me.JalnorexLine49.Location = New System.Drawing.Point(2, 698)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1105, 2)
        Me.JalnorexLine49.TabIndex = 38
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine50.LineType = CType(1, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine50.LineWidth = 2
        Me.JalnorexLine50.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1105, 2)
        Me.JalnorexLine50.TabIndex = 1
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine51.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine51.LineType = CType(2, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(2, 700)
        Me.JalnorexLine51.TabIndex = 0
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = CType(1, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine52.Location = New System.Drawing.Point(41, 456)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1078, 1)
        Me.JalnorexLine52.TabIndex = 1795
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = CType(1, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine53.Location = New System.Drawing.Point(41, 535)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(1078, 1)
        Me.JalnorexLine53.TabIndex = 1796
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = CType(1, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine54.Location = New System.Drawing.Point(41, 618)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1078, 1)
        Me.JalnorexLine54.TabIndex = 1797
        Me.JalnorexLine54.TabStop = False
        '
        'lblEigyoDate1x2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblEigyoDate1x2.Appearance = Appearance9
        Me.lblEigyoDate1x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblEigyoDate1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblEigyoDate1x2.Location = New System.Drawing.Point(252, 167)
        Me.lblEigyoDate1x2.Name = "lblEigyoDate1x2"
        Me.lblEigyoDate1x2.Size = New System.Drawing.Size(39, 23)
        Me.lblEigyoDate1x2.TabIndex = 863
        Me.lblEigyoDate1x2.Text = "(自)"
        '
        'lblEigyoDate1x3
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblEigyoDate1x3.Appearance = Appearance10
        Me.lblEigyoDate1x3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblEigyoDate1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblEigyoDate1x3.Location = New System.Drawing.Point(252, 192)
        Me.lblEigyoDate1x3.Name = "lblEigyoDate1x3"
        Me.lblEigyoDate1x3.Size = New System.Drawing.Size(39, 23)
        Me.lblEigyoDate1x3.TabIndex = 1845
        Me.lblEigyoDate1x3.Text = "(至)"
        '
        'lblEigyoDate1x1
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblEigyoDate1x1.Appearance = Appearance11
        Me.lblEigyoDate1x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblEigyoDate1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblEigyoDate1x1.JustifyFull = True
        Me.lblEigyoDate1x1.Location = New System.Drawing.Point(311, 141)
        Me.lblEigyoDate1x1.Name = "lblEigyoDate1x1"
        Me.lblEigyoDate1x1.Size = New System.Drawing.Size(108, 23)
        Me.lblEigyoDate1x1.TabIndex = 863
        Me.lblEigyoDate1x1.Text = "年月日"
        '
        'lblKingaku6x2
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKingaku6x2.Appearance = Appearance12
        Me.lblKingaku6x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku6x2.JustifyFull = True
        Me.lblKingaku6x2.Location = New System.Drawing.Point(42, 480)
        Me.lblKingaku6x2.Name = "lblKingaku6x2"
        Me.lblKingaku6x2.Size = New System.Drawing.Size(191, 18)
        Me.lblKingaku6x2.TabIndex = 1835
        Me.lblKingaku6x2.Text = "(税率6.24％適用分)の"
        '
        'lblKingaku6x3
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKingaku6x3.Appearance = Appearance13
        Me.lblKingaku6x3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku6x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku6x3.JustifyFull = True
        Me.lblKingaku6x3.Location = New System.Drawing.Point(42, 498)
        Me.lblKingaku6x3.Name = "lblKingaku6x3"
        Me.lblKingaku6x3.Size = New System.Drawing.Size(191, 18)
        Me.lblKingaku6x3.TabIndex = 1881
        Me.lblKingaku6x3.Text = "対価の額の合計額(税抜き)"
        '
        'lblKingaku7x2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKingaku7x2.Appearance = Appearance14
        Me.lblKingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku7x2.JustifyFull = True
        Me.lblKingaku7x2.Location = New System.Drawing.Point(42, 554)
        Me.lblKingaku7x2.Name = "lblKingaku7x2"
        Me.lblKingaku7x2.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku7x2.TabIndex = 1884
        Me.lblKingaku7x2.Text = "課税資産の譲渡等"
        '
        'lblKingaku7x3
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKingaku7x3.Appearance = Appearance15
        Me.lblKingaku7x3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku7x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku7x3.JustifyFull = True
        Me.lblKingaku7x3.Location = New System.Drawing.Point(42, 569)
        Me.lblKingaku7x3.Name = "lblKingaku7x3"
        Me.lblKingaku7x3.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku7x3.TabIndex = 1885
        Me.lblKingaku7x3.Text = "(税率7.8％適用分)の"
        '
        'lblKingaku7x4
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKingaku7x4.Appearance = Appearance16
        Me.lblKingaku7x4.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku7x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku7x4.JustifyFull = True
        Me.lblKingaku7x4.Location = New System.Drawing.Point(42, 585)
        Me.lblKingaku7x4.Name = "lblKingaku7x4"
        Me.lblKingaku7x4.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku7x4.TabIndex = 1886
        Me.lblKingaku7x4.Text = "対価の額の合計額(税抜き)"
        '
        'lblKingaku7x5
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKingaku7x5.Appearance = Appearance17
        Me.lblKingaku7x5.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku7x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku7x5.JustifyFull = True
        Me.lblKingaku7x5.Location = New System.Drawing.Point(42, 601)
        Me.lblKingaku7x5.Name = "lblKingaku7x5"
        Me.lblKingaku7x5.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku7x5.TabIndex = 1887
        Me.lblKingaku7x5.Text = "((①－(①×④／③))×100／110)(※1)"
        '
        'lblKingaku3x2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKingaku3x2.Appearance = Appearance18
        Me.lblKingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku3x2.JustifyFull = True
        Me.lblKingaku3x2.Location = New System.Drawing.Point(42, 246)
        Me.lblKingaku3x2.Name = "lblKingaku3x2"
        Me.lblKingaku3x2.Size = New System.Drawing.Size(191, 25)
        Me.lblKingaku3x2.TabIndex = 1899
        Me.lblKingaku3x2.Text = "課税資産の譲渡等の"
        '
        'lblKazeiUriageRate5_1x2
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate5_1x2.Appearance = Appearance19
        Me.lblKazeiUriageRate5_1x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageRate5_1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageRate5_1x2.JustifyFull = True
        Me.lblKazeiUriageRate5_1x2.Location = New System.Drawing.Point(309, 432)
        Me.lblKazeiUriageRate5_1x2.Name = "lblKazeiUriageRate5_1x2"
        Me.lblKazeiUriageRate5_1x2.Size = New System.Drawing.Size(108, 23)
        Me.lblKazeiUriageRate5_1x2.TabIndex = 1829
        Me.lblKazeiUriageRate5_1x2.Text = "※端数切捨て"
        '
        'lblJigyoName1
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblJigyoName1.Appearance = Appearance20
        Me.lblJigyoName1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblJigyoName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoName1.JustifyFull = True
        Me.lblJigyoName1.JustifyPaddingLeft = 1
        Me.lblJigyoName1.JustifyPaddingRight = 1
        Me.lblJigyoName1.Location = New System.Drawing.Point(276, 34)
        Me.lblJigyoName1.Name = "lblJigyoName1"
        Me.lblJigyoName1.Size = New System.Drawing.Size(172, 20)
        Me.lblJigyoName1.TabIndex = 1788
        Me.lblJigyoName1.Text = "()"
        '
        'lblEigyoDate2x2
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblEigyoDate2x2.Appearance = Appearance21
        Me.lblEigyoDate2x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblEigyoDate2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblEigyoDate2x2.Location = New System.Drawing.Point(465, 167)
        Me.lblEigyoDate2x2.Name = "lblEigyoDate2x2"
        Me.lblEigyoDate2x2.Size = New System.Drawing.Size(39, 23)
        Me.lblEigyoDate2x2.TabIndex = 2040
        Me.lblEigyoDate2x2.Text = "(自)"
        '
        'lblEigyoDate2x3
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblEigyoDate2x3.Appearance = Appearance22
        Me.lblEigyoDate2x3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblEigyoDate2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblEigyoDate2x3.Location = New System.Drawing.Point(465, 192)
        Me.lblEigyoDate2x3.Name = "lblEigyoDate2x3"
        Me.lblEigyoDate2x3.Size = New System.Drawing.Size(39, 23)
        Me.lblEigyoDate2x3.TabIndex = 2042
        Me.lblEigyoDate2x3.Text = "(至)"
        '
        'lblEigyoDate3x2
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblEigyoDate3x2.Appearance = Appearance23
        Me.lblEigyoDate3x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblEigyoDate3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblEigyoDate3x2.Location = New System.Drawing.Point(678, 167)
        Me.lblEigyoDate3x2.Name = "lblEigyoDate3x2"
        Me.lblEigyoDate3x2.Size = New System.Drawing.Size(39, 23)
        Me.lblEigyoDate3x2.TabIndex = 2045
        Me.lblEigyoDate3x2.Text = "(自)"
        '
        'lblEigyoDate3x3
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblEigyoDate3x3.Appearance = Appearance24
        Me.lblEigyoDate3x3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblEigyoDate3x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblEigyoDate3x3.Location = New System.Drawing.Point(678, 192)
        Me.lblEigyoDate3x3.Name = "lblEigyoDate3x3"
        Me.lblEigyoDate3x3.Size = New System.Drawing.Size(39, 23)
        Me.lblEigyoDate3x3.TabIndex = 2047
        Me.lblEigyoDate3x3.Text = "(至)"
        '
        'lblKingaku6No
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKingaku6No.Appearance = Appearance25
        Me.lblKingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku6No.Location = New System.Drawing.Point(235, 457)
        Me.lblKingaku6No.Name = "lblKingaku6No"
        Me.lblKingaku6No.Size = New System.Drawing.Size(20, 78)
        Me.lblKingaku6No.TabIndex = 1800
        Me.lblKingaku6No.Text = "⑥"
        '
        'lblKazeiUriageRate5_3x1
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate5_3x1.Appearance = Appearance26
        Me.lblKazeiUriageRate5_3x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageRate5_3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate5_3x1.Location = New System.Drawing.Point(713, 393)
        Me.lblKazeiUriageRate5_3x1.Name = "lblKazeiUriageRate5_3x1"
        Me.lblKazeiUriageRate5_3x1.Size = New System.Drawing.Size(161, 48)
        Me.lblKazeiUriageRate5_3x1.TabIndex = 2088
        Me.lblKazeiUriageRate5_3x1.Text = "〔　　　　　　　％〕"
        '
        'lblKazeiUriageRate5_2x1
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate5_2x1.Appearance = Appearance27
        Me.lblKazeiUriageRate5_2x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageRate5_2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate5_2x1.Location = New System.Drawing.Point(496, 393)
        Me.lblKazeiUriageRate5_2x1.Name = "lblKazeiUriageRate5_2x1"
        Me.lblKazeiUriageRate5_2x1.Size = New System.Drawing.Size(161, 48)
        Me.lblKazeiUriageRate5_2x1.TabIndex = 2086
        Me.lblKazeiUriageRate5_2x1.Text = "〔　　　　　　　％〕"
        '
        'lblKazeiUriageRate5_1x1
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate5_1x1.Appearance = Appearance28
        Me.lblKazeiUriageRate5_1x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageRate5_1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate5_1x1.Location = New System.Drawing.Point(283, 393)
        Me.lblKazeiUriageRate5_1x1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKazeiUriageRate5_1x1.Name = "lblKazeiUriageRate5_1x1"
        Me.lblKazeiUriageRate5_1x1.Size = New System.Drawing.Size(161, 48)
        Me.lblKazeiUriageRate5_1x1.TabIndex = 1820
        Me.lblKazeiUriageRate5_1x1.Text = "〔　　　　　　　％〕"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine55.LineType = CType(8, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine55.Location = New System.Drawing.Point(897, 59)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(209, 79)
        Me.JalnorexLine55.TabIndex = 1874
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine7.LineType = CType(8, Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine7.Location = New System.Drawing.Point(897, 138)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(209, 79)
    End Sub

End Class
