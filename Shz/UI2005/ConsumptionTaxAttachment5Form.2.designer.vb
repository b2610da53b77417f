Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Partial Class frmShz6ShuFuhyo5
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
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
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango7)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine10)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango6)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango5)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine8)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango4)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango3)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango2)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine7)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine5)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine4)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo5Kingaku1)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango1)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine6)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango25)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine12)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine45)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine38)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine2)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango27)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango28)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango24)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango29)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango31)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango32)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango33)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango34)
        Me.pnlTableBody.Controls.Add(Me.lblKomokuBango23)
        Me.pnlTableBody.Location = New System.Drawing.Point(16, 76)
        Me.pnlTableBody.Name = "pnlTableBody"
        Me.pnlTableBody.Size = New System.Drawing.Size(757, 438)
        Me.pnlTableBody.TabIndex = 2
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(1, 1114)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(736, 2)
        Me.JalnorexLine21.TabIndex = 1818
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.LineWidth = 2
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, -27)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(2, 1141)
        Me.JalnorexLine44.TabIndex = 859
        Me.JalnorexLine44.TabStop = False
        '
        'lblKomokuBango35MaruKigo
        '
        Me.lblKomokuBango35MaruKigo.BackColor = System.Drawing.SystemColors.Control
        Me.lblKomokuBango35MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango35MaruKigo.IsEllipse = True
        Me.lblKomokuBango35MaruKigo.Location = New System.Drawing.Point(540, 1025)
        Me.lblKomokuBango35MaruKigo.Name = "lblKomokuBango35MaruKigo"
        Me.lblKomokuBango35MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango35MaruKigo.TabIndex = 1801
        Me.lblKomokuBango35MaruKigo.TabStop = False
        Me.lblKomokuBango35MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKeisanshiki14
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki14.Appearance = Appearance1
        Me.lblKeisanshiki14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki14.JustifyFull = True
        Me.lblKeisanshiki14.JustifyPaddingLeft = 10
        Me.lblKeisanshiki14.JustifyPaddingRight = 10
        Me.lblKeisanshiki14.Location = New System.Drawing.Point(212, 1017)
        Me.lblKeisanshiki14.Name = "lblKeisanshiki14"
        Me.lblKeisanshiki14.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki14.TabIndex = 1816
        Me.lblKeisanshiki14.Text = "④Ｘ〔⑰Ｘ60％＋（⑬－⑰）Ｘ40％〕／⑬"
        '
        'lblKomokuBango35
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKomokuBango35.Appearance = Appearance2
        Me.lblKomokuBango35.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango35.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango35.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango35.Location = New System.Drawing.Point(534, 1017)
        Me.lblKomokuBango35.Name = "lblKomokuBango35"
        Me.lblKomokuBango35.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango35.TabIndex = 1796
        Me.lblKomokuBango35.Text = "35"
        '
        'lblSanshutsugaku
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSanshutsugaku.Appearance = Appearance3
        Me.lblSanshutsugaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanshutsugaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSanshutsugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanshutsugaku.JustifyFull = True
        Me.lblSanshutsugaku.JustifyPaddingLeft = 15
        Me.lblSanshutsugaku.JustifyPaddingRight = 15
        Me.lblSanshutsugaku.Location = New System.Drawing.Point(559, 507)
        Me.lblSanshutsugaku.Name = "lblSanshutsugaku"
        Me.lblSanshutsugaku.Size = New System.Drawing.Size(178, 40)
        Me.lblSanshutsugaku.TabIndex = 68
        Me.lblSanshutsugaku.Text = "算出額"
        '
        'lblKojoTaishoShiireKeisanshikiKubun
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoShiireKeisanshikiKubun.Appearance = Appearance4
        Me.lblKojoTaishoShiireKeisanshikiKubun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoShiireKeisanshikiKubun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojoTaishoShiireKeisanshikiKubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoShiireKeisanshikiKubun.JustifyFull = True
        Me.lblKojoTaishoShiireKeisanshikiKubun.JustifyPaddingLeft = 10
        Me.lblKojoTaishoShiireKeisanshikiKubun.JustifyPaddingRight = 10
        Me.lblKojoTaishoShiireKeisanshikiKubun.Location = New System.Drawing.Point(24, 507)
        Me.lblKojoTaishoShiireKeisanshikiKubun.Name = "lblKojoTaishoShiireKeisanshikiKubun"
        Me.lblKojoTaishoShiireKeisanshikiKubun.Size = New System.Drawing.Size(537, 40)
        Me.lblKojoTaishoShiireKeisanshikiKubun.TabIndex = 67
        Me.lblKojoTaishoShiireKeisanshikiKubun.Text = "控除対象仕入税額の計算式区分"
        '
        'TypeLabel
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.TypeLabel.Appearance = Appearance5
        Me.TypeLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TypeLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TypeLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TypeLabel.JustifyFull = True
        Me.TypeLabel.JustifyPaddingLeft = 25
        Me.TypeLabel.JustifyPaddingRight = 25
        Me.TypeLabel.Location = New System.Drawing.Point(48, 195)
        Me.TypeLabel.Name = "TypeLabel"
        Me.TypeLabel.Size = New System.Drawing.Size(191, 40)
        Me.TypeLabel.TabIndex = 24
        Me.TypeLabel.Text = "区分"
        '
        'lblFhyo5Kingaku4
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo5Kingaku4.Appearance = Appearance6
        Me.lblFhyo5Kingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Kingaku4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Kingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Kingaku4.JustifyFull = True
        Me.lblFhyo5Kingaku4.JustifyPaddingLeft = 15
        Me.lblFhyo5Kingaku4.JustifyPaddingRight = 10
        Me.lblFhyo5Kingaku4.Location = New System.Drawing.Point(0, 117)
        Me.lblFhyo5Kingaku4.Name = "lblFhyo5Kingaku4"
        Me.lblFhyo5Kingaku4.Size = New System.Drawing.Size(512, 40)
        Me.lblFhyo5Kingaku4.TabIndex = 13
        Me.lblFhyo5Kingaku4.Text = "控除対象仕入税額の計算の基礎となる消費税額（①＋②－③）"
        '
        'lblFhyo5Kingaku3
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFhyo5Kingaku3.Appearance = Appearance7
        Me.lblFhyo5Kingaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Kingaku3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Kingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Kingaku3.JustifyFull = True
        Me.lblFhyo5Kingaku3.JustifyPaddingLeft = 15
        Me.lblFhyo5Kingaku3.JustifyPaddingRight = 10
        Me.lblFhyo5Kingaku3.Location = New System.Drawing.Point(0, 78)
        Me.lblFhyo5Kingaku3.Name = "lblFhyo5Kingaku3"
        Me.lblFhyo5Kingaku3.Size = New System.Drawing.Size(512, 40)
        Me.lblFhyo5Kingaku3.TabIndex = 9
        Me.lblFhyo5Kingaku3.Text = "売上対価の返還等に係る消費税額（申告書⑤欄の金額）"
        '
        'lblFhyo5Kingaku2
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblFhyo5Kingaku2.Appearance = Appearance8
        Me.lblFhyo5Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Kingaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Kingaku2.JustifyFull = True
        Me.lblFhyo5Kingaku2.JustifyPaddingLeft = 15
        Me.lblFhyo5Kingaku2.JustifyPaddingRight = 10
        Me.lblFhyo5Kingaku2.Location = New System.Drawing.Point(0, 39)
        Me.lblFhyo5Kingaku2.Name = "lblFhyo5Kingaku2"
        Me.lblFhyo5Kingaku2.Size = New System.Drawing.Size(512, 40)
        Me.lblFhyo5Kingaku2.TabIndex = 5
        Me.lblFhyo5Kingaku2.Text = "貸倒回収に係る消費税額（申告書③欄の金額）"
        '
        'lblKeisanshiki15
        '
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki15.Appearance = Appearance9
        Me.lblKeisanshiki15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki15.JustifyFull = True
        Me.lblKeisanshiki15.JustifyPaddingLeft = 10
        Me.lblKeisanshiki15.JustifyPaddingRight = 10
        Me.lblKeisanshiki15.Location = New System.Drawing.Point(212, 1046)
        Me.lblKeisanshiki15.Name = "lblKeisanshiki15"
        Me.lblKeisanshiki15.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki15.TabIndex = 1817
        Me.lblKeisanshiki15.Text = "④Ｘ〔⑱Ｘ50％＋（⑬－⑱）Ｘ40％〕／⑬"
        '
        'lblKeisanshiki13
        '
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki13.Appearance = Appearance10
        Me.lblKeisanshiki13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki13.JustifyFull = True
        Me.lblKeisanshiki13.JustifyPaddingLeft = 10
        Me.lblKeisanshiki13.JustifyPaddingRight = 10
        Me.lblKeisanshiki13.Location = New System.Drawing.Point(212, 988)
        Me.lblKeisanshiki13.Name = "lblKeisanshiki13"
        Me.lblKeisanshiki13.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki13.TabIndex = 643
        Me.lblKeisanshiki13.Text = "④Ｘ〔⑰Ｘ60％＋（⑬－⑰）Ｘ50％〕／⑬"
        '
        'lblKeisanshiki12
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki12.Appearance = Appearance11
        Me.lblKeisanshiki12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki12.JustifyFull = True
        Me.lblKeisanshiki12.JustifyPaddingLeft = 10
        Me.lblKeisanshiki12.JustifyPaddingRight = 10
        Me.lblKeisanshiki12.Location = New System.Drawing.Point(212, 959)
        Me.lblKeisanshiki12.Name = "lblKeisanshiki12"
        Me.lblKeisanshiki12.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki12.TabIndex = 1815
        Me.lblKeisanshiki12.Text = "④Ｘ〔⑯Ｘ70％＋（⑬－⑯）Ｘ40％〕／⑬"
        '
        'lblKeisanshiki11
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki11.Appearance = Appearance12
        Me.lblKeisanshiki11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki11.JustifyFull = True
        Me.lblKeisanshiki11.JustifyPaddingLeft = 10
        Me.lblKeisanshiki11.JustifyPaddingRight = 10
        Me.lblKeisanshiki11.Location = New System.Drawing.Point(212, 930)
        Me.lblKeisanshiki11.Name = "lblKeisanshiki11"
        Me.lblKeisanshiki11.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki11.TabIndex = 642
        Me.lblKeisanshiki11.Text = "④Ｘ〔⑯Ｘ70％＋（⑬－⑯）Ｘ50％〕／⑬"
        '
        'lblKeisanshiki10
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki10.Appearance = Appearance13
        Me.lblKeisanshiki10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki10.JustifyFull = True
        Me.lblKeisanshiki10.JustifyPaddingLeft = 10
        Me.lblKeisanshiki10.JustifyPaddingRight = 10
        Me.lblKeisanshiki10.Location = New System.Drawing.Point(212, 901)
        Me.lblKeisanshiki10.Name = "lblKeisanshiki10"
        Me.lblKeisanshiki10.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki10.TabIndex = 641
        Me.lblKeisanshiki10.Text = "④Ｘ〔⑯Ｘ70％＋（⑬－⑯）Ｘ60％〕／⑬"
        '
        'lblKeisanshiki9
        '
        Appearance14.BorderColor = System.Drawing.Color.Black
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki9.Appearance = Appearance14
        Me.lblKeisanshiki9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki9.JustifyFull = True
        Me.lblKeisanshiki9.JustifyPaddingLeft = 10
        Me.lblKeisanshiki9.JustifyPaddingRight = 10
        Me.lblKeisanshiki9.Location = New System.Drawing.Point(212, 872)
        Me.lblKeisanshiki9.Name = "lblKeisanshiki9"
        Me.lblKeisanshiki9.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki9.TabIndex = 1809
        Me.lblKeisanshiki9.Text = "④Ｘ〔⑮Ｘ80％＋（⑬－⑮）Ｘ40％〕／⑬"
        '
        'lblKeisanshiki8
        '
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki8.Appearance = Appearance15
        Me.lblKeisanshiki8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki8.JustifyFull = True
        Me.lblKeisanshiki8.JustifyPaddingLeft = 10
        Me.lblKeisanshiki8.JustifyPaddingRight = 10
        Me.lblKeisanshiki8.Location = New System.Drawing.Point(212, 843)
        Me.lblKeisanshiki8.Name = "lblKeisanshiki8"
        Me.lblKeisanshiki8.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki8.TabIndex = 640
        Me.lblKeisanshiki8.Text = "④Ｘ〔⑮Ｘ80％＋（⑬－⑮）Ｘ50％〕／⑬"
        '
        'lblKeisanshiki7
        '
        Appearance16.BorderColor = System.Drawing.Color.Black
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki7.Appearance = Appearance16
        Me.lblKeisanshiki7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki7.JustifyFull = True
        Me.lblKeisanshiki7.JustifyPaddingLeft = 10
        Me.lblKeisanshiki7.JustifyPaddingRight = 10
        Me.lblKeisanshiki7.Location = New System.Drawing.Point(212, 814)
        Me.lblKeisanshiki7.Name = "lblKeisanshiki7"
        Me.lblKeisanshiki7.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki7.TabIndex = 639
        Me.lblKeisanshiki7.Text = "④Ｘ〔⑮Ｘ80％＋（⑬－⑮）Ｘ60％〕／⑬"
        '
        'lblKeisanshiki6
        '
        Appearance17.BorderColor = System.Drawing.Color.Black
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki6.Appearance = Appearance17
        Me.lblKeisanshiki6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki6.JustifyFull = True
        Me.lblKeisanshiki6.JustifyPaddingLeft = 10
        Me.lblKeisanshiki6.JustifyPaddingRight = 10
        Me.lblKeisanshiki6.Location = New System.Drawing.Point(212, 785)
        Me.lblKeisanshiki6.Name = "lblKeisanshiki6"
        Me.lblKeisanshiki6.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki6.TabIndex = 638
        Me.lblKeisanshiki6.Text = "④Ｘ〔⑮Ｘ80％＋（⑬－⑮）Ｘ70％〕／⑬"
        '
        'lblFhyo5Sanshutsu36x1
        '
        Appearance18.BorderColor = System.Drawing.Color.Black
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu36x1.Appearance = Appearance18
        Me.lblFhyo5Sanshutsu36x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu36x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu36x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu36x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu36x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu36x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu36x1.Location = New System.Drawing.Point(72, 1046)
        Me.lblFhyo5Sanshutsu36x1.Name = "lblFhyo5Sanshutsu36x1"
        Me.lblFhyo5Sanshutsu36x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu36x1.TabIndex = 1814
        Me.lblFhyo5Sanshutsu36x1.Text = "（⑪＋⑫）／⑥≧75％"
        '
        'lblFhyo5Sanshutsu35x1
        '
        Appearance19.BorderColor = System.Drawing.Color.Black
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu35x1.Appearance = Appearance19
        Me.lblFhyo5Sanshutsu35x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu35x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu35x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu35x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu35x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu35x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu35x1.Location = New System.Drawing.Point(72, 1017)
        Me.lblFhyo5Sanshutsu35x1.Name = "lblFhyo5Sanshutsu35x1"
        Me.lblFhyo5Sanshutsu35x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu35x1.TabIndex = 1813
        Me.lblFhyo5Sanshutsu35x1.Text = "（⑩＋⑫）／⑥≧75％"
        '
        'lblFhyo5Sanshutsu33x1
        '
        Appearance20.BorderColor = System.Drawing.Color.Black
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu33x1.Appearance = Appearance20
        Me.lblFhyo5Sanshutsu33x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu33x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu33x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu33x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu33x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu33x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu33x1.Location = New System.Drawing.Point(72, 959)
        Me.lblFhyo5Sanshutsu33x1.Name = "lblFhyo5Sanshutsu33x1"
        Me.lblFhyo5Sanshutsu33x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu33x1.TabIndex = 1812
        Me.lblFhyo5Sanshutsu33x1.Text = "（⑨＋⑫）／⑥≧75％"
        '
        'txtFhyo5Sanshutsu36
        '
        Me.txtFhyo5Sanshutsu36.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu36.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu36.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5Sanshutsu36.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu36.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu36.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu36.Location = New System.Drawing.Point(568, 1049)
        Me.txtFhyo5Sanshutsu36.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Sanshutsu36.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Sanshutsu36.Name = "txtFhyo5Sanshutsu36"
        Me.txtFhyo5Sanshutsu36.ReadOnly = True
        Me.txtFhyo5Sanshutsu36.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Sanshutsu36.Size = New System.Drawing.Size(160, 24)
        Me.txtFhyo5Sanshutsu36.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu36.TabIndex = 43
        Me.txtFhyo5Sanshutsu36.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Sanshutsu36.Value = Nothing
        '
        'txtFhyo5Sanshutsu35
        '
        Me.txtFhyo5Sanshutsu35.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu35.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu35.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5Sanshutsu35.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu35.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu35.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu35.Location = New System.Drawing.Point(568, 1020)
        Me.txtFhyo5Sanshutsu35.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Sanshutsu35.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Sanshutsu35.Name = "txtFhyo5Sanshutsu35"
        Me.txtFhyo5Sanshutsu35.ReadOnly = True
        Me.txtFhyo5Sanshutsu35.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Sanshutsu35.Size = New System.Drawing.Size(160, 24)
        Me.txtFhyo5Sanshutsu35.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu35.TabIndex = 42
        Me.txtFhyo5Sanshutsu35.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Sanshutsu35.Value = Nothing
        '
        'lblFhyo5Sanshutsu30x1
        '
        Appearance21.BorderColor = System.Drawing.Color.Black
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu30x1.Appearance = Appearance21
        Me.lblFhyo5Sanshutsu30x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu30x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu30x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu30x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu30x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu30x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu30x1.Location = New System.Drawing.Point(72, 872)
        Me.lblFhyo5Sanshutsu30x1.Name = "lblFhyo5Sanshutsu30x1"
        Me.lblFhyo5Sanshutsu30x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu30x1.TabIndex = 1808
        Me.lblFhyo5Sanshutsu30x1.Text = "（⑧＋⑫）／⑥≧75％"
        '
        'lblKeisanshiki5
        '
        Appearance22.BorderColor = System.Drawing.Color.Black
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki5.Appearance = Appearance22
        Me.lblKeisanshiki5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki5.JustifyFull = True
        Me.lblKeisanshiki5.JustifyPaddingLeft = 10
        Me.lblKeisanshiki5.JustifyPaddingRight = 10
        Me.lblKeisanshiki5.Location = New System.Drawing.Point(212, 756)
        Me.lblKeisanshiki5.Name = "lblKeisanshiki5"
        Me.lblKeisanshiki5.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki5.TabIndex = 1807
        Me.lblKeisanshiki5.Text = "④Ｘ〔⑭Ｘ90％＋（⑬－⑭）Ｘ40％〕／⑬"
        '
        'lblFhyo5Sanshutsu26x1
        '
        Appearance23.BorderColor = System.Drawing.Color.Black
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu26x1.Appearance = Appearance23
        Me.lblFhyo5Sanshutsu26x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu26x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu26x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu26x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu26x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu26x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu26x1.Location = New System.Drawing.Point(72, 756)
        Me.lblFhyo5Sanshutsu26x1.Name = "lblFhyo5Sanshutsu26x1"
        Me.lblFhyo5Sanshutsu26x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu26x1.TabIndex = 1806
        Me.lblFhyo5Sanshutsu26x1.Text = "（⑦＋⑫）／⑥≧75％"
        '
        'lblKomokuBango37MaruKigo
        '
        Me.lblKomokuBango37MaruKigo.BackColor = System.Drawing.SystemColors.Control
        Me.lblKomokuBango37MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango37MaruKigo.IsEllipse = True
        Me.lblKomokuBango37MaruKigo.Location = New System.Drawing.Point(540, 1087)
        Me.lblKomokuBango37MaruKigo.Name = "lblKomokuBango37MaruKigo"
        Me.lblKomokuBango37MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango37MaruKigo.TabIndex = 1805
        Me.lblKomokuBango37MaruKigo.TabStop = False
        Me.lblKomokuBango37MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango37
        '
        Appearance24.BorderColor = System.Drawing.Color.Black
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblKomokuBango37.Appearance = Appearance24
        Me.lblKomokuBango37.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango37.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango37.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango37.Location = New System.Drawing.Point(535, 1075)
        Me.lblKomokuBango37.Name = "lblKomokuBango37"
        Me.lblKomokuBango37.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango37.TabIndex = 1804
        Me.lblKomokuBango37.Text = "37"
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Diagonal
        Me.JalnorexLine64.Location = New System.Drawing.Point(559, 1046)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine64.TabIndex = 1803
        Me.JalnorexLine64.TabStop = False
        '
        'lblKomokuBango36MaruKigo1
        '
        Me.lblKomokuBango36MaruKigo1.BackColor = System.Drawing.SystemColors.Control
        Me.lblKomokuBango36MaruKigo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango36MaruKigo1.IsEllipse = True
        Me.lblKomokuBango36MaruKigo1.Location = New System.Drawing.Point(540, 1054)
        Me.lblKomokuBango36MaruKigo1.Name = "lblKomokuBango36MaruKigo1"
        Me.lblKomokuBango36MaruKigo1.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango36MaruKigo1.TabIndex = 1802
        Me.lblKomokuBango36MaruKigo1.TabStop = False
        Me.lblKomokuBango36MaruKigo1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango34MaruKigo
        '
        Me.lblKomokuBango34MaruKigo.BackColor = System.Drawing.SystemColors.Control
        Me.lblKomokuBango34MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango34MaruKigo.IsEllipse = True
        Me.lblKomokuBango34MaruKigo.Location = New System.Drawing.Point(540, 996)
    End Sub

End Class
