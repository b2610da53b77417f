Partial Public Class frmShz6ShuFuhyo5
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        'lblJigyoshaCase12
        Me.lblJigyoshaCase12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase12.Location = New System.Drawing.Point(3, 707)
        Me.lblJigyoshaCase12.Name = "lblJigyoshaCase12"
        Me.lblJigyoshaCase12.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase12.TabIndex = 731
        Me.lblJigyoshaCase12.Text = "事"
        'lblJigyoshaCase11
        Me.lblJigyoshaCase11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase11.Location = New System.Drawing.Point(3, 675)
        Me.lblJigyoshaCase11.Name = "lblJigyoshaCase11"
        Me.lblJigyoshaCase11.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase11.TabIndex = 730
        Me.lblJigyoshaCase11.Text = "む"
        'lblJigyoshaCase10
        Me.lblJigyoshaCase10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase10.Location = New System.Drawing.Point(3, 643)
        Me.lblJigyoshaCase10.Name = "lblJigyoshaCase10"
        Me.lblJigyoshaCase10.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase10.TabIndex = 729
        Me.lblJigyoshaCase10.Text = "営"
        'lblJigyoshaCase9
        Me.lblJigyoshaCase9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase9.Location = New System.Drawing.Point(3, 611)
        Me.lblJigyoshaCase9.Name = "lblJigyoshaCase9"
        Me.lblJigyoshaCase9.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase9.TabIndex = 728
        Me.lblJigyoshaCase9.Text = "を"
        'lblJigyoshaCase8
        Me.lblJigyoshaCase8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase8.Location = New System.Drawing.Point(3, 579)
        Me.lblJigyoshaCase8.Name = "lblJigyoshaCase8"
        Me.lblJigyoshaCase8.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase8.TabIndex = 727
        Me.lblJigyoshaCase8.Text = "業"
        'lblJigyoshaCase7
        Me.lblJigyoshaCase7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase7.Location = New System.Drawing.Point(3, 547)
        Me.lblJigyoshaCase7.Name = "lblJigyoshaCase7"
        Me.lblJigyoshaCase7.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase7.TabIndex = 726
        Me.lblJigyoshaCase7.Text = "事"
        'lblJigyoshaCase6
        Me.lblJigyoshaCase6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase6.Location = New System.Drawing.Point(3, 515)
        Me.lblJigyoshaCase6.Name = "lblJigyoshaCase6"
        Me.lblJigyoshaCase6.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase6.TabIndex = 725
        Me.lblJigyoshaCase6.Text = "の"
        'lblJigyoshaCase5
        Me.lblJigyoshaCase5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase5.Location = New System.Drawing.Point(3, 483)
        Me.lblJigyoshaCase5.Name = "lblJigyoshaCase5"
        Me.lblJigyoshaCase5.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase5.TabIndex = 724
        Me.lblJigyoshaCase5.Text = "上"
        'lblJigyoshaCase4
        Me.lblJigyoshaCase4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase4.Location = New System.Drawing.Point(3, 451)
        Me.lblJigyoshaCase4.Name = "lblJigyoshaCase4"
        Me.lblJigyoshaCase4.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase4.TabIndex = 723
        Me.lblJigyoshaCase4.Text = "以"
        'lblJigyoshaCase3
        Me.lblJigyoshaCase3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase3.Location = New System.Drawing.Point(3, 419)
        Me.lblJigyoshaCase3.Name = "lblJigyoshaCase3"
        Me.lblJigyoshaCase3.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase3.TabIndex = 722
        Me.lblJigyoshaCase3.Text = "類"
        'lblJigyoshaCase2
        Me.lblJigyoshaCase2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase2.Location = New System.Drawing.Point(3, 387)
        Me.lblJigyoshaCase2.Name = "lblJigyoshaCase2"
        Me.lblJigyoshaCase2.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase2.TabIndex = 721
        Me.lblJigyoshaCase2.Text = "種"
        'lblJigyoshaCase1
        Me.lblJigyoshaCase1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase1.Location = New System.Drawing.Point(3, 355)
        Me.lblJigyoshaCase1.Name = "lblJigyoshaCase1"
        Me.lblJigyoshaCase1.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase1.TabIndex = 720
        Me.lblJigyoshaCase1.Text = "２"
        'lblTokureiKeisanTekiyo11
        Me.lblTokureiKeisanTekiyo11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo11.Location = New System.Drawing.Point(27, 1018)
        Me.lblTokureiKeisanTekiyo11.Name = "lblTokureiKeisanTekiyo11"
        Me.lblTokureiKeisanTekiyo11.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo11.TabIndex = 719
        Me.lblTokureiKeisanTekiyo11.Text = "合"
        'lblTokureiKeisanTekiyo10
        Me.lblTokureiKeisanTekiyo10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo10.Location = New System.Drawing.Point(27, 979)
        Me.lblTokureiKeisanTekiyo10.Name = "lblTokureiKeisanTekiyo10"
        Me.lblTokureiKeisanTekiyo10.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo10.TabIndex = 718
        Me.lblTokureiKeisanTekiyo10.Text = "場"
        'lblTokureiKeisanTekiyo9
        Me.lblTokureiKeisanTekiyo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo9.Location = New System.Drawing.Point(27, 940)
        Me.lblTokureiKeisanTekiyo9.Name = "lblTokureiKeisanTekiyo9"
        Me.lblTokureiKeisanTekiyo9.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo9.TabIndex = 717
        Me.lblTokureiKeisanTekiyo9.Text = "る"
        'lblTokureiKeisanTekiyo8
        Me.lblTokureiKeisanTekiyo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo8.Location = New System.Drawing.Point(27, 901)
        Me.lblTokureiKeisanTekiyo8.Name = "lblTokureiKeisanTekiyo8"
        Me.lblTokureiKeisanTekiyo8.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo8.TabIndex = 716
        Me.lblTokureiKeisanTekiyo8.Text = "す"
        'lblTokureiKeisanTekiyo7
        Me.lblTokureiKeisanTekiyo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo7.Location = New System.Drawing.Point(27, 862)
        Me.lblTokureiKeisanTekiyo7.Name = "lblTokureiKeisanTekiyo7"
        Me.lblTokureiKeisanTekiyo7.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo7.TabIndex = 715
        Me.lblTokureiKeisanTekiyo7.Text = "用"
        'lblTokureiKeisanTekiyo6
        Me.lblTokureiKeisanTekiyo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo6.Location = New System.Drawing.Point(27, 823)
        Me.lblTokureiKeisanTekiyo6.Name = "lblTokureiKeisanTekiyo6"
        Me.lblTokureiKeisanTekiyo6.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo6.TabIndex = 714
        Me.lblTokureiKeisanTekiyo6.Text = "適"
        'lblTokureiKeisanTekiyo5
        Me.lblTokureiKeisanTekiyo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo5.Location = New System.Drawing.Point(27, 784)
        Me.lblTokureiKeisanTekiyo5.Name = "lblTokureiKeisanTekiyo5"
        Me.lblTokureiKeisanTekiyo5.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo5.TabIndex = 713
        Me.lblTokureiKeisanTekiyo5.Text = "を"
        'lblTokureiKeisanTekiyo4
        Me.lblTokureiKeisanTekiyo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo4.Location = New System.Drawing.Point(27, 745)
        Me.lblTokureiKeisanTekiyo4.Name = "lblTokureiKeisanTekiyo4"
        Me.lblTokureiKeisanTekiyo4.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo4.TabIndex = 712
        Me.lblTokureiKeisanTekiyo4.Text = "算"
        'lblTokureiKeisanTekiyo3
        Me.lblTokureiKeisanTekiyo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo3.Location = New System.Drawing.Point(27, 706)
        Me.lblTokureiKeisanTekiyo3.Name = "lblTokureiKeisanTekiyo3"
        Me.lblTokureiKeisanTekiyo3.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo3.TabIndex = 711
        Me.lblTokureiKeisanTekiyo3.Text = "計"
        'lblTokureiKeisanTekiyo2
        Me.lblTokureiKeisanTekiyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo2.Location = New System.Drawing.Point(27, 667)
        Me.lblTokureiKeisanTekiyo2.Name = "lblTokureiKeisanTekiyo2"
        Me.lblTokureiKeisanTekiyo2.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo2.TabIndex = 710
        Me.lblTokureiKeisanTekiyo2.Text = "例"
        'JalnorexLine3
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine3.Location = New System.Drawing.Point(24, 196)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 351)
        Me.JalnorexLine3.TabIndex = 709
        Me.JalnorexLine3.TabStop = False
        'lblTokureiKeisanTekiyo1
        Me.lblTokureiKeisanTekiyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo1.Location = New System.Drawing.Point(27, 628)
        Me.lblTokureiKeisanTekiyo1.Name = "lblTokureiKeisanTekiyo1"
        Me.lblTokureiKeisanTekiyo1.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo1.TabIndex = 708
        Me.lblTokureiKeisanTekiyo1.Text = "特"
        'lbl2Shurui75Over1
        Me.lbl2Shurui75Over1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl2Shurui75Over1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2Shurui75Over1.Location = New System.Drawing.Point(51, 692)
        Me.lbl2Shurui75Over1.Name = "lbl2Shurui75Over1"
        Me.lbl2Shurui75Over1.Size = New System.Drawing.Size(21, 332)
        Me.lbl2Shurui75Over1.TabIndex = 707
        Me.lbl2Shurui75Over1.Text = "２" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "種" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "類" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "75" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "以" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "上"
        'lblKazeiUriagedakaShohizeiKeisan
        Me.lblKazeiUriagedakaShohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriagedakaShohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriagedakaShohizeiKeisan.Location = New System.Drawing.Point(27, 226)
        Me.lblKazeiUriagedakaShohizeiKeisan.Name = "lblKazeiUriagedakaShohizeiKeisan"
        Me.lblKazeiUriagedakaShohizeiKeisan.Size = New System.Drawing.Size(16, 224)
        Me.lblKazeiUriagedakaShohizeiKeisan.TabIndex = 534
        Me.lblKazeiUriagedakaShohizeiKeisan.Text = "課税売上高に係る消費税額の計算"
        'txtFhyo5UriageRate11
        Me.txtFhyo5UriageRate11.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5UriageRate11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate11.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5UriageRate11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5UriageRate11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate11.Location = New System.Drawing.Point(431, 437)
        Me.txtFhyo5UriageRate11.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5UriageRate11.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate11.Name = "txtFhyo5UriageRate11"
        Me.txtFhyo5UriageRate11.ReadOnly = True
        Me.txtFhyo5UriageRate11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5UriageRate11.Size = New System.Drawing.Size(90, 25)
        Me.txtFhyo5UriageRate11.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonAlignment.[Default], 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate11.TabIndex = 21
        Me.txtFhyo5UriageRate11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5UriageRate11.Value = Nothing
        'txtFhyo5UriageRate10
        Me.txtFhyo5UriageRate10.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5UriageRate10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5UriageRate10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5UriageRate10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate10.Location = New System.Drawing.Point(431, 398)
        Me.txtFhyo5UriageRate10.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5UriageRate10.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate10.Name = "txtFhyo5UriageRate10"
        Me.txtFhyo5UriageRate10.ReadOnly = True
        Me.txtFhyo5UriageRate10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5UriageRate10.Size = New System.Drawing.Size(90, 25)
        Me.txtFhyo5UriageRate10.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonAlignment.[Default], 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate10.TabIndex = 18
        Me.txtFhyo5UriageRate10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5UriageRate10.Value = Nothing
        'txtFhyo5UriageRate9
        Me.txtFhyo5UriageRate9.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5UriageRate9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate9.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5UriageRate9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5UriageRate9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate9.Location = New System.Drawing.Point(431, 360)
        Me.txtFhyo5UriageRate9.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5UriageRate9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate9.Name = "txtFhyo5UriageRate9"
        Me.txtFhyo5UriageRate9.ReadOnly = True
        Me.txtFhyo5UriageRate9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5UriageRate9.Size = New System.Drawing.Size(90, 25)
        Me.txtFhyo5UriageRate9.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonAlignment.[Default], 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate9.TabIndex = 15
        Me.txtFhyo5UriageRate9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5UriageRate9.Value = Nothing
        'txtFhyo5UriageRate8
        Me.txtFhyo5UriageRate8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5UriageRate8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate8.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5UriageRate8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5UriageRate8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate8.Location = New System.Drawing.Point(431, 320)
        Me.txtFhyo5UriageRate8.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5UriageRate8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate8.Name = "txtFhyo5UriageRate8"
        Me.txtFhyo5UriageRate8.ReadOnly = True
        Me.txtFhyo5UriageRate8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5UriageRate8.Size = New System.Drawing.Size(90, 25)
        Me.txtFhyo5UriageRate8.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonAlignment.[Default], 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate8.TabIndex = 12
        Me.txtFhyo5UriageRate8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5UriageRate8.Value = Nothing
        'txtFhyo5UriageRate7
        Me.txtFhyo5UriageRate7.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5UriageRate7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate7.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5UriageRate7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5UriageRate7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate7.Location = New System.Drawing.Point(431, 281)
        Me.txtFhyo5UriageRate7.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5UriageRate7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate7.Name = "txtFhyo5UriageRate7"
        Me.txtFhyo5UriageRate7.ReadOnly = True
        Me.txtFhyo5UriageRate7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5UriageRate7.Size = New System.Drawing.Size(90, 25)
        Me.txtFhyo5UriageRate7.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonAlignment.[Default], 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate7.TabIndex = 9
        Me.txtFhyo5UriageRate7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5UriageRate7.Value = Nothing
        'txtFhyo5KazeiUriage7
        Me.txtFhyo5KazeiUriage7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5KazeiUriage7.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5KazeiUriage7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5KazeiUriage7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage7.Location = New System.Drawing.Point(247, 280)
        Me.txtFhyo5KazeiUriage7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5KazeiUriage7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5KazeiUriage7.Name = "txtFhyo5KazeiUriage7"
        Me.txtFhyo5KazeiUriage7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5KazeiUriage7.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5KazeiUriage7.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonAlignment.[Default], 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage7.TabIndex = 8
        Me.txtFhyo5KazeiUriage7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5KazeiUriage7.Value = Nothing
        'txtFhyo5KazeiUriage8
        Me.txtFhyo5KazeiUriage8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5KazeiUriage8.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5KazeiUriage8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5KazeiUriage8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage8.Location = New System.Drawing.Point(247, 320)
        Me.txtFhyo5KazeiUriage8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5KazeiUriage8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5KazeiUriage8.Name = "txtFhyo5KazeiUriage8"
        Me.txtFhyo5KazeiUriage8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5KazeiUriage8.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5KazeiUriage8.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonAlignment.[Default], 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage8.TabIndex = 11
        Me.txtFhyo5KazeiUriage8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5KazeiUriage8.Value = Nothing
        'txtFhyo5KazeiUriage9
        Me.txtFhyo5KazeiUriage9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5KazeiUriage9.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5KazeiUriage9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5KazeiUriage9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage9.Location = New System.Drawing.Point(247, 360)
        Me.txtFhyo5KazeiUriage9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5KazeiUriage9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5KazeiUriage9.Name = "txtFhyo5KazeiUriage9"
        Me.txtFhyo5KazeiUriage9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5KazeiUriage9.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5KazeiUriage9.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonAlignment.[Default], 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage9.TabIndex = 14
        Me.txtFhyo5KazeiUriage9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5KazeiUriage9.Value = Nothing
        'txtFhyo5KazeiUriage10
        Me.txtFhyo5KazeiUriage10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5KazeiUriage10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
    End Sub

End Class
