Partial Public Class frmShzVR030Fuhyo53
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_3Kingaku26A
        '
        Me.txtFhyo5_3Kingaku26A.Name = "txtFhyo5_3Kingaku26A"
        Me.txtFhyo5_3Kingaku26A.ReadOnly = True
        Me.txtFhyo5_3Kingaku26A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku26A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku26A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Default, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku26A.TabIndex = 116
        Me.txtFhyo5_3Kingaku26A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku26A.Value = Nothing
        '
        'lblFhyo5_3Kingaku26NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku26NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku26NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku26NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku26NoMaruKigo.Location = New System.Drawing.Point(339, 217)
        Me.lblFhyo5_3Kingaku26NoMaruKigo.Name = "lblFhyo5_3Kingaku26NoMaruKigo"
        Me.lblFhyo5_3Kingaku26NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku26NoMaruKigo.TabIndex = 1809
        Me.lblFhyo5_3Kingaku26NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku26NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku26No
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku26No.Appearance = Appearance1
        Me.lblFhyo5_3Kingaku26No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku26No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku26No.Location = New System.Drawing.Point(338, 207)
        Me.lblFhyo5_3Kingaku26No.Name = "lblFhyo5_3Kingaku26No"
        Me.lblFhyo5_3Kingaku26No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku26No.TabIndex = 1808
        Me.lblFhyo5_3Kingaku26No.Text = "26"
        '
        'lblFhyo5_3Kingaku26x5
        '
        Me.lblFhyo5_3Kingaku26x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku26x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku26x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku26x5.Location = New System.Drawing.Point(186, 231)
        Me.lblFhyo5_3Kingaku26x5.Name = "lblFhyo5_3Kingaku26x5"
        Me.lblFhyo5_3Kingaku26x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku26x5.TabIndex = 1807
        Me.lblFhyo5_3Kingaku26x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku26x4
        '
        Me.lblFhyo5_3Kingaku26x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku26x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku26x4.Location = New System.Drawing.Point(188, 212)
        Me.lblFhyo5_3Kingaku26x4.Name = "lblFhyo5_3Kingaku26x4"
        Me.lblFhyo5_3Kingaku26x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku26x4.TabIndex = 1806
        Me.lblFhyo5_3Kingaku26x4.Text = "⑭×90%＋(⑬－⑭)×40%"
        '
        'lblFhyo5_3Kingaku26x3
        '
        Me.lblFhyo5_3Kingaku26x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku26x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku26x3.Location = New System.Drawing.Point(161, 224)
        Me.lblFhyo5_3Kingaku26x3.Name = "lblFhyo5_3Kingaku26x3"
        Me.lblFhyo5_3Kingaku26x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku26x3.TabIndex = 1805
        Me.lblFhyo5_3Kingaku26x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku26x2
        '
        Me.lblFhyo5_3Kingaku26x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku26x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku26x2.Location = New System.Drawing.Point(15, 229)
        Me.lblFhyo5_3Kingaku26x2.Name = "lblFhyo5_3Kingaku26x2"
        Me.lblFhyo5_3Kingaku26x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku26x2.TabIndex = 1804
        Me.lblFhyo5_3Kingaku26x2.Text = "(⑦C+⑫C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku26x1
        '
        Me.lblFhyo5_3Kingaku26x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku26x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku26x1.Location = New System.Drawing.Point(2, 213)
        Me.lblFhyo5_3Kingaku26x1.Name = "lblFhyo5_3Kingaku26x1"
        Me.lblFhyo5_3Kingaku26x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku26x1.TabIndex = 1803
        Me.lblFhyo5_3Kingaku26x1.Text = "第一種事業及び第六種事業"
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DashDot
        Me.JalnorexLine114.Location = New System.Drawing.Point(0, 616)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine114.TabIndex = 1802
        Me.JalnorexLine114.TabStop = False
        '
        'JalnorexLine113
        '
        Me.JalnorexLine113.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DashDot
        Me.JalnorexLine113.Location = New System.Drawing.Point(0, 575)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine113.TabIndex = 1801
        Me.JalnorexLine113.TabStop = False
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DashDot
        Me.JalnorexLine112.Location = New System.Drawing.Point(0, 534)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine112.TabIndex = 1800
        Me.JalnorexLine112.TabStop = False
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DashDot
        Me.JalnorexLine111.Location = New System.Drawing.Point(0, 493)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine111.TabIndex = 1799
        Me.JalnorexLine111.TabStop = False
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DashDot
        Me.JalnorexLine110.Location = New System.Drawing.Point(0, 452)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine110.TabIndex = 1798
        Me.JalnorexLine110.TabStop = False
        '
        'lblFhyo5_3Kingaku22NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku22NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku22NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku22NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku22NoMaruKigo.Location = New System.Drawing.Point(339, 53)
        Me.lblFhyo5_3Kingaku22NoMaruKigo.Name = "lblFhyo5_3Kingaku22NoMaruKigo"
        Me.lblFhyo5_3Kingaku22NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku22NoMaruKigo.TabIndex = 1797
        Me.lblFhyo5_3Kingaku22NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku22NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblSub3x3x2x2Yen1
        '
        Me.lblSub3x3x2x2Yen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x2Yen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x2Yen1.Location = New System.Drawing.Point(496, 45)
        Me.lblSub3x3x2x2Yen1.Name = "lblSub3x3x2x2Yen1"
        Me.lblSub3x3x2x2Yen1.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x3x2x2Yen1.TabIndex = 1796
        Me.lblSub3x3x2x2Yen1.Text = "円"
        '
        'lblSub3x3x2x2Yen2
        '
        Me.lblSub3x3x2x2Yen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x2Yen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x2Yen2.Location = New System.Drawing.Point(651, 45)
        Me.lblSub3x3x2x2Yen2.Name = "lblSub3x3x2x2Yen2"
        Me.lblSub3x3x2x2Yen2.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x3x2x2Yen2.TabIndex = 1795
        Me.lblSub3x3x2x2Yen2.Text = "円"
        '
        'lblSub3x3x2x2Yen3
        '
        Me.lblSub3x3x2x2Yen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x2Yen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x2Yen3.Location = New System.Drawing.Point(806, 45)
        Me.lblSub3x3x2x2Yen3.Name = "lblSub3x3x2x2Yen3"
        Me.lblSub3x3x2x2Yen3.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x3x2x2Yen3.TabIndex = 1794
        Me.lblSub3x3x2x2Yen3.Text = "円"
        '
        'lblFhyo5_3Kingaku34NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku34NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku34NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku34NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku34NoMaruKigo.Location = New System.Drawing.Point(339, 545)
        Me.lblFhyo5_3Kingaku34NoMaruKigo.Name = "lblFhyo5_3Kingaku34NoMaruKigo"
        Me.lblFhyo5_3Kingaku34NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku34NoMaruKigo.TabIndex = 789
        Me.lblFhyo5_3Kingaku34NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku34NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku32NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku32NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku32NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku32NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku32NoMaruKigo.Location = New System.Drawing.Point(339, 463)
        Me.lblFhyo5_3Kingaku32NoMaruKigo.Name = "lblFhyo5_3Kingaku32NoMaruKigo"
        Me.lblFhyo5_3Kingaku32NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku32NoMaruKigo.TabIndex = 788
        Me.lblFhyo5_3Kingaku32NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku32NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku31NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku31NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku31NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku31NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku31NoMaruKigo.Location = New System.Drawing.Point(339, 422)
        Me.lblFhyo5_3Kingaku31NoMaruKigo.Name = "lblFhyo5_3Kingaku31NoMaruKigo"
        Me.lblFhyo5_3Kingaku31NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku31NoMaruKigo.TabIndex = 787
        Me.lblFhyo5_3Kingaku31NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku31NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku29NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku29NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku29NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku29NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku29NoMaruKigo.Location = New System.Drawing.Point(339, 340)
        Me.lblFhyo5_3Kingaku29NoMaruKigo.Name = "lblFhyo5_3Kingaku29NoMaruKigo"
        Me.lblFhyo5_3Kingaku29NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku29NoMaruKigo.TabIndex = 786
        Me.lblFhyo5_3Kingaku29NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku29NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku28NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku28NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku28NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku28NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku28NoMaruKigo.Location = New System.Drawing.Point(339, 299)
        Me.lblFhyo5_3Kingaku28NoMaruKigo.Name = "lblFhyo5_3Kingaku28NoMaruKigo"
        Me.lblFhyo5_3Kingaku28NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku28NoMaruKigo.TabIndex = 785
        Me.lblFhyo5_3Kingaku28NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku28NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku27NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku27NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku27NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku27NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku27NoMaruKigo.Location = New System.Drawing.Point(339, 259)
        Me.lblFhyo5_3Kingaku27NoMaruKigo.Name = "lblFhyo5_3Kingaku27NoMaruKigo"
        Me.lblFhyo5_3Kingaku27NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku27NoMaruKigo.TabIndex = 784
        Me.lblFhyo5_3Kingaku27NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku27NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku25NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku25NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku25NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku25NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku25NoMaruKigo.Location = New System.Drawing.Point(339, 176)
        Me.lblFhyo5_3Kingaku25NoMaruKigo.Name = "lblFhyo5_3Kingaku25NoMaruKigo"
        Me.lblFhyo5_3Kingaku25NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku25NoMaruKigo.TabIndex = 783
        Me.lblFhyo5_3Kingaku25NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku25NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku24NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku24NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku24NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku24NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku24NoMaruKigo.Location = New System.Drawing.Point(339, 135)
        Me.lblFhyo5_3Kingaku24NoMaruKigo.Name = "lblFhyo5_3Kingaku24NoMaruKigo"
        Me.lblFhyo5_3Kingaku24NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku24NoMaruKigo.TabIndex = 782
        Me.lblFhyo5_3Kingaku24NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku24NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku23NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku23NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku23NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku23NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku23NoMaruKigo.Location = New System.Drawing.Point(339, 98)
        Me.lblFhyo5_3Kingaku23NoMaruKigo.Name = "lblFhyo5_3Kingaku23NoMaruKigo"
        Me.lblFhyo5_3Kingaku23NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku23NoMaruKigo.TabIndex = 781
        Me.lblFhyo5_3Kingaku23NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku23NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtFhyo5_3Kingaku34B
        '
        Me.txtFhyo5_3Kingaku34B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku34B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku34B.ClearAction = GrapeCity.Win.Input.ClearAction.SetInitialValue
        Me.txtFhyo5_3Kingaku34B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku34B.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Default, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku34B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku34B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku34B.Location = New System.Drawing.Point(520, 543)
        Me.txtFhyo5_3Kingaku34B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku34B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku34B.Name = "txtFhyo5_3Kingaku34B"
        Me.txtFhyo5_3Kingaku34B.ReadOnly = True
        Me.txtFhyo5_3Kingaku34B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku34B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku34B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Default, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku34B.TabIndex = 149
        Me.txtFhyo5_3Kingaku34B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku34B.Value = Nothing
        '
        'txtFhyo5_3Kingaku34A
        '
        Me.txtFhyo5_3Kingaku34A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku34A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku34A.ClearAction = GrapeCity.Win.Input.ClearAction.SetInitialValue
        Me.txtFhyo5_3Kingaku34A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku34A.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Default, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku34A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku34A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku34A.Location = New System.Drawing.Point(365, 543)
        Me.txtFhyo5_3Kingaku34A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku34A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku34A.Name = "txtFhyo5_3Kingaku34A"
        Me.txtFhyo5_3Kingaku34A.ReadOnly = True
        Me.txtFhyo5_3Kingaku34A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku34A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku34A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Default, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku34A.TabIndex = 148
        Me.txtFhyo5_3Kingaku34A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku34A.Value = Nothing
        '
        'lblFhyo5_3Kingaku34No
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku34No.Appearance = Appearance2
        Me.lblFhyo5_3Kingaku34No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku34No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku34No.Location = New System.Drawing.Point(338, 535)
        Me.lblFhyo5_3Kingaku34No.Name = "lblFhyo5_3Kingaku34No"
        Me.lblFhyo5_3Kingaku34No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku34No.TabIndex = 105
        Me.lblFhyo5_3Kingaku34No.Text = "34"
        '
        'lblFhyo5_3Kingaku34x2
        '
        Me.lblFhyo5_3Kingaku34x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku34x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku34x2.Location = New System.Drawing.Point(15, 557)
        Me.lblFhyo5_3Kingaku34x2.Name = "lblFhyo5_3Kingaku34x2"
        Me.lblFhyo5_3Kingaku34x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku34x2.TabIndex = 101
        Me.lblFhyo5_3Kingaku34x2.Text = "(⑩C+⑪C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku34x4
        '
        Me.lblFhyo5_3Kingaku34x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku34x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku34x4.Location = New System.Drawing.Point(188, 541)
        Me.lblFhyo5_3Kingaku34x4.Name = "lblFhyo5_3Kingaku34x4"
        Me.lblFhyo5_3Kingaku34x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku34x4.TabIndex = 103
        Me.lblFhyo5_3Kingaku34x4.Text = "⑰×60%＋(⑬－⑰)×50%"
        '
        'lblFhyo5_3Kingaku34x5
        '
        Me.lblFhyo5_3Kingaku34x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku34x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku34x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku34x5.Location = New System.Drawing.Point(186, 558)
        Me.lblFhyo5_3Kingaku34x5.Name = "lblFhyo5_3Kingaku34x5"
        Me.lblFhyo5_3Kingaku34x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku34x5.TabIndex = 104
        Me.lblFhyo5_3Kingaku34x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku34x3
        '
        Me.lblFhyo5_3Kingaku34x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku34x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku34x3.Location = New System.Drawing.Point(161, 552)
        Me.lblFhyo5_3Kingaku34x3.Name = "lblFhyo5_3Kingaku34x3"
        Me.lblFhyo5_3Kingaku34x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku34x3.TabIndex = 102
        Me.lblFhyo5_3Kingaku34x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku34x1
        '
        Me.lblFhyo5_3Kingaku34x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku34x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku34x1.Location = New System.Drawing.Point(2, 541)
        Me.lblFhyo5_3Kingaku34x1.Name = "lblFhyo5_3Kingaku34x1"
        Me.lblFhyo5_3Kingaku34x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku34x1.TabIndex = 100
        Me.lblFhyo5_3Kingaku34x1.Text = "第四種事業及び第五種事業"
        '
        'txtFhyo5_3Kingaku34C
        '
        Me.txtFhyo5_3Kingaku34C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku34C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku34C.ClearAction = GrapeCity.Win.Input.ClearAction.SetInitialValue
        Me.txtFhyo5_3Kingaku34C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku34C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku34C.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Default, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku34C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku34C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku34C.Location = New System.Drawing.Point(675, 543)
        Me.txtFhyo5_3Kingaku34C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku34C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku34C.Name = "txtFhyo5_3Kingaku34C"
        Me.txtFhyo5_3Kingaku34C.ReadOnly = True
        Me.txtFhyo5_3Kingaku34C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku34C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku34C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Default, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku34C.TabIndex = 150
        Me.txtFhyo5_3Kingaku34C.TabStop = False
        Me.txtFhyo5_3Kingaku34C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku34C.Value = Nothing
        '
        'txtFhyo5_3Kingaku32B
        '
        Me.txtFhyo5_3Kingaku32B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku32B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku32B.ClearAction = GrapeCity.Win.Input.ClearAction.SetInitialValue
        Me.txtFhyo5_3Kingaku32B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku32B.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Default, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku32B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku32B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku32B.Location = New System.Drawing.Point(520, 461)
        Me.txtFhyo5_3Kingaku32B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku32B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku32B.Name = "txtFhyo5_3Kingaku32B"
        Me.txtFhyo5_3Kingaku32B.ReadOnly = True
        Me.txtFhyo5_3Kingaku32B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku32B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku32B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Default, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku32B.TabIndex = 141
        Me.txtFhyo5_3Kingaku32B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku32B.Value = Nothing
        '
        'txtFhyo5_3Kingaku32A
        '
        Me.txtFhyo5_3Kingaku32A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku32A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku32A.ClearAction = GrapeCity.Win.Input.ClearAction.SetInitialValue
        Me.txtFhyo5_3Kingaku32A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku32A.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Default, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku32A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku32A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku32A.Location = New System.Drawing.Point(365, 461)
        Me.txtFhyo5_3Kingaku32A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku32A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku32A.Name = "txtFhyo5_3Kingaku32A"
        Me.txtFhyo5_3Kingaku32A.ReadOnly = True
        Me.txtFhyo5_3Kingaku32A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku32A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku32A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Default, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku32A.TabIndex = 140
        Me.txtFhyo5_3Kingaku32A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku32A.Value = Nothing
        '
        'lblFhyo5_3Kingaku32No
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku32No.Appearance = Appearance3
        Me.lblFhyo5_3Kingaku32No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku32No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku32No.Location = New System.Drawing.Point(338, 453)
        Me.lblFhyo5_3Kingaku32No.Name = "lblFhyo5_3Kingaku32No"
        Me.lblFhyo5_3Kingaku32No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku32No.TabIndex = 95
        Me.lblFhyo5_3Kingaku32No.Text = "32"
        '
        'lblFhyo5_3Kingaku32x2
        '
        Me.lblFhyo5_3Kingaku32x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku32x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku32x2.Location = New System.Drawing.Point(15, 475)
        Me.lblFhyo5_3Kingaku32x2.Name = "lblFhyo5_3Kingaku32x2"
        Me.lblFhyo5_3Kingaku32x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku32x2.TabIndex = 91
        Me.lblFhyo5_3Kingaku32x2.Text = "(⑨C+⑪C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku32x4
        '
        Me.lblFhyo5_3Kingaku32x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku32x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku32x4.Location = New System.Drawing.Point(188, 459)
        Me.lblFhyo5_3Kingaku32x4.Name = "lblFhyo5_3Kingaku32x4"
        Me.lblFhyo5_3Kingaku32x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku32x4.TabIndex = 93
        Me.lblFhyo5_3Kingaku32x4.Text = "⑯×70%＋(⑬－⑯)×50%"
    End Sub

End Class
