Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzV272Fuhyo22
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexLine39.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine39.TabIndex = 891
        Me.JalnorexLine39.TabStop = False
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 1065)
        Me.JalnorexLine42.TabIndex = 606
        Me.JalnorexLine42.TabStop = False
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine50.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine50.LineWidth = 2
        Me.JalnorexLine50.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine50.TabIndex = 608
        Me.JalnorexLine50.TabStop = False
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine51.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 1067)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine51.TabIndex = 609
        Me.JalnorexLine51.TabStop = False
        Appearance1.TextHAlignAsString = "Center"
        Me.lblKazeiWari2.Appearance = Appearance1
        Me.lblKazeiWari2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiWari2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiWari2.Location = New System.Drawing.Point(46, 734)
        Me.lblKazeiWari2.Name = "lblKazeiWari2"
        Me.lblKazeiWari2.Size = New System.Drawing.Size(18, 115)
        Me.lblKazeiWari2.TabIndex = 625
        Me.lblKazeiWari2.Text = "95％未満の場合"
        Appearance2.TextHAlignAsString = "Center"
        Me.lblKazeiWari1.Appearance = Appearance2
        Me.lblKazeiWari1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiWari1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiWari1.Location = New System.Drawing.Point(31, 721)
        Me.lblKazeiWari1.Name = "lblKazeiWari1"
        Me.lblKazeiWari1.Size = New System.Drawing.Size(18, 114)
        Me.lblKazeiWari1.TabIndex = 624
        Me.lblKazeiWari1.Text = "課税売上割合が"
        Appearance3.TextHAlignAsString = "Center"
        Me.lblKazeiUriage2.Appearance = Appearance3
        Me.lblKazeiUriage2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage2.Location = New System.Drawing.Point(16, 734)
        Me.lblKazeiUriage2.Name = "lblKazeiUriage2"
        Me.lblKazeiUriage2.Size = New System.Drawing.Size(18, 99)
        Me.lblKazeiUriage2.TabIndex = 619
        Me.lblKazeiUriage2.Text = "5億円超又は"
        Appearance4.TextHAlignAsString = "Center"
        Me.lblKazeiUriage1.Appearance = Appearance4
        Me.lblKazeiUriage1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage1.Location = New System.Drawing.Point(2, 721)
        Me.lblKazeiUriage1.Name = "lblKazeiUriage1"
        Me.lblKazeiUriage1.Size = New System.Drawing.Size(18, 98)
        Me.lblKazeiUriage1.TabIndex = 618
        Me.lblKazeiUriage1.Text = "課税売上高が"
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine40.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(367, 0)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1069)
        Me.JalnorexLine40.TabIndex = 892
        Me.JalnorexLine40.TabStop = False
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.Location = New System.Drawing.Point(64, 206)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine60.TabIndex = 924
        Me.JalnorexLine60.TabStop = False
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine65.Location = New System.Drawing.Point(64, 40)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 126)
        Me.JalnorexLine65.TabIndex = 930
        Me.JalnorexLine65.TabStop = False
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(64, 699)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine44.TabIndex = 904
        Me.JalnorexLine44.TabStop = False
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.Location = New System.Drawing.Point(34, 863)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine37.TabIndex = 900
        Me.JalnorexLine37.TabStop = False
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(347, 40)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 290)
        Me.JalnorexLine41.TabIndex = 893
        Me.JalnorexLine41.TabStop = False
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.Location = New System.Drawing.Point(347, 371)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 696)
        Me.JalnorexLine56.TabIndex = 918
        Me.JalnorexLine56.TabStop = False
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku223.Appearance = Appearance5
        Me.lblFhyo22Kingaku223.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo22Kingaku223.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku223.Location = New System.Drawing.Point(234, 961)
        Me.lblFhyo22Kingaku223.Name = "lblFhyo22Kingaku223"
        Me.lblFhyo22Kingaku223.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo22Kingaku223.TabIndex = 935
        Me.lblFhyo22Kingaku223.Text = "21"
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku233.Appearance = Appearance6
        Me.lblFhyo22Kingaku233.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo22Kingaku233.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku233.Location = New System.Drawing.Point(226, 1002)
        Me.lblFhyo22Kingaku233.Name = "lblFhyo22Kingaku233"
        Me.lblFhyo22Kingaku233.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo22Kingaku233.TabIndex = 938
        Me.lblFhyo22Kingaku233.Text = "21"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku111.Appearance = Appearance7
        Me.lblFhyo22Kingaku111.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo22Kingaku111.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku111.JustifyFull = True
        Me.lblFhyo22Kingaku111.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku111.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku111.Location = New System.Drawing.Point(35, 494)
        Me.lblFhyo22Kingaku111.Name = "lblFhyo22Kingaku111"
        Me.lblFhyo22Kingaku111.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo22Kingaku111.TabIndex = 943
        Me.lblFhyo22Kingaku111.Text = "特定課税仕入れに係る消費税額"
        Me.pnlKingaku.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku11D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku10D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku11C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku10C)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine73)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine72)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine71)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine70)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine69)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine68)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku8C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku8B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku1C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku1B)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB2)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku1D)
        Me.pnlKingaku.Controls.Add(Me.YenLabel4)
        Me.pnlKingaku.Controls.Add(Me.YenLabel3)
        Me.pnlKingaku.Controls.Add(Me.YenLabel2)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine139)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine138)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine137)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine136)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine135)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine134)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine133)
        Me.pnlKingaku.Controls.Add(Me.txtKazeiUriageRate)
        Me.pnlKingaku.Controls.Add(Me.lblKazeiUriageRate3)
        Me.pnlKingaku.Controls.Add(Me.lblKazeiUriageRate4)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine132)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine131)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine130)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine129)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine128)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine127)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine126)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine125)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine124)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine123)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine122)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine121)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine120)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine30)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine29)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine28)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine27)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine24)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine23)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine22)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine21)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine20)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine18)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine17)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine16)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine15)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine14)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine13)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine11)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine10)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine9)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine8)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine7)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine119)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine6)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine5)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine4)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku1A)
        Me.pnlKingaku.Controls.Add(Me.YenLabel1)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine49)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine141)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine140)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku24D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku23D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku22D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku21D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku20D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku19D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku18D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku17D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku16D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku15D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku14D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku13D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku12D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku9D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku8D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku7D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku6D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku5D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku4D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku3D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku2D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku24C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku23C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku22C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku21C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku20C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku19C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku18C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku17C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku16C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku15C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku14C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku13C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku12C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku9C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku24B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku23B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku22B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku21B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku20B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku19B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku18B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku17B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku16B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku15B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku14B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku13B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku12B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku9B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku8A)
        Me.pnlKingaku.Controls.Add(Me.lblTotalD1)
        Me.pnlKingaku.Controls.Add(Me.lblTotalD2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuC1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuC2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA1)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku23A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku22A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku24A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku21A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku20A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku17A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku16A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku13A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku12A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku9A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku19A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku18A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku14A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku15A)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine31)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine32)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine33)
        Me.pnlKingaku.Location = New System.Drawing.Point(368, 1)
        Me.pnlKingaku.Name = "pnlKingaku"
        Me.pnlKingaku.Size = New System.Drawing.Size(575, 1069)
        Me.pnlKingaku.TabIndex = 2
        Me.txtFhyo22Kingaku11D.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo22Kingaku11D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku11D.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo22Kingaku11D.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo22Kingaku11D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku11D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku11D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku11D.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo22Kingaku11D.Location = New System.Drawing.Point(432, 502)
        Me.txtFhyo22Kingaku11D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku11D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku11D.Name = "txtFhyo22Kingaku11D"
        Me.txtFhyo22Kingaku11D.ReadOnly = True
        Me.txtFhyo22Kingaku11D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku11D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku11D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku11D.TabIndex = 25
        Me.txtFhyo22Kingaku11D.TabStop = False
        Me.txtFhyo22Kingaku11D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku11D.Value = Nothing
        Me.txtFhyo22Kingaku10D.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo22Kingaku10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku10D.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo22Kingaku10D.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo22Kingaku10D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku10D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku10D.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo22Kingaku10D.Location = New System.Drawing.Point(432, 461)
        Me.txtFhyo22Kingaku10D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku10D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku10D.Name = "txtFhyo22Kingaku10D"
        Me.txtFhyo22Kingaku10D.ReadOnly = True
        Me.txtFhyo22Kingaku10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku10D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku10D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku10D.TabIndex = 23
        Me.txtFhyo22Kingaku10D.TabStop = False
        Me.txtFhyo22Kingaku10D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku10D.Value = Nothing
        Me.txtFhyo22Kingaku11C.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo22Kingaku11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku11C.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo22Kingaku11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku11C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku11C.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo22Kingaku11C.Location = New System.Drawing.Point(289, 502)
        Me.txtFhyo22Kingaku11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku11C.Name = "txtFhyo22Kingaku11C"
        Me.txtFhyo22Kingaku11C.ReadOnly = True
        Me.txtFhyo22Kingaku11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku11C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku11C.TabIndex = 24
        Me.txtFhyo22Kingaku11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku11C.Value = Nothing
        Me.txtFhyo22Kingaku10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku10C.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo22Kingaku10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku10C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku10C.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo22Kingaku10C.Location = New System.Drawing.Point(289, 461)
        Me.txtFhyo22Kingaku10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku10C.Name = "txtFhyo22Kingaku10C"
        Me.txtFhyo22Kingaku10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku10C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku10C.TabIndex = 22
        Me.txtFhyo22Kingaku10C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku10C.Value = Nothing
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Diagonal
        Me.JalnorexLine73.Location = New System.Drawing.Point(144, 494)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine73.TabIndex = 902
        Me.JalnorexLine73.TabStop = False
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Diagonal
        Me.JalnorexLine72.Location = New System.Drawing.Point(144, 453)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine72.TabIndex = 901
        Me.JalnorexLine72.TabStop = False
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Diagonal
        Me.JalnorexLine71.Location = New System.Drawing.Point(1, 494)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine71.TabIndex = 900
        Me.JalnorexLine71.TabStop = False
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Diagonal
        Me.JalnorexLine70.Location = New System.Drawing.Point(1, 453)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine70.TabIndex = 899
        Me.JalnorexLine70.TabStop = False
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine69.Location = New System.Drawing.Point(0, 1026)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine69.TabIndex = 898
        Me.JalnorexLine69.TabStop = False
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine68.Location = New System.Drawing.Point(0, 985)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine68.TabIndex = 897
        Me.JalnorexLine68.TabStop = False
        Me.txtFhyo22Kingaku8C.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo22Kingaku8C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku8C.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo22Kingaku8C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    End Sub
End Class
