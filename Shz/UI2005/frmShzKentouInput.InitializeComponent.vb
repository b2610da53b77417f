Partial Class frmShzKentouInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.JalnorexHeaderControl1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexHeaderControl
        Me.JalnorexFunctionControl1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl
        Me.JalnorexStatusBar1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexStatusBar
        Me.lblKentouInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlKentouInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblShinkokuInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZenzennen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZennen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTonen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYokunen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblItaru = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyoshuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriage = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKamikiJunUriage = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKamikiKyuyoShiharaiGaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKariukeShz = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShire = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSetsubiToshi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKariBaraiShz = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeigakuHonsoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeigakuKani = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokkiJiko = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtJi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtItaru1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.JalnorexPanel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optHonsoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKani1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMenzei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.chkDai1shu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai2shu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai3shu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai4shu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai5shu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai6shu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.txtKazeiUriage1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKamikiKazeiUriage1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKamikiKyuyoShiharaiGaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKariukeShz1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiShire1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtSetsubiToshi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKaribaraiShz1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtZeigakuHonsoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtZeigakuKani1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtTokkiJiko1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtJi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtItaru2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.JalnorexPanel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optHonsoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKani2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMenzei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.chkDai1shu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai2shu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai3shu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai4shu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai5shu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai6shu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.txtKazeiUriage2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKamikiKazeiUriage2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKamikiKyuyoShiharaiGaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKariukeShz2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiShire2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtSetsubiToshi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKaribaraiShz2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtZeigakuHonsoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtZeigakuKani2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtTokkiJiko2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKi3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtJi3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtItaru3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.JalnorexPanel4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optHonsoku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKani3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMenzei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.chkDai1shu3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai2shu3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai3shu3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai4shu3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai5shu3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai6shu3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.txtKazeiUriage3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKamikiKazeiUriage3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKamikiKyuyoShiharaiGaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKariukeShz3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiShire3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtSetsubiToshi3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKaribaraiShz3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtZeigakuHonsoku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtZeigakuKani3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtTokkiJiko3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.txtKi4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtJi4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtItaru4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.JalnorexPanel5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optHonsoku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKani4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMenzei4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.chkDai1shu4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai2shu4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai3shu4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai4shu4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai5shu4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkDai6shu4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.txtKazeiUriage4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKamikiKazeiUriage4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKamikiKyuyoShiharaiGaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKariukeShz4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiShire4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtSetsubiToshi4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKaribaraiShz4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtZeigakuHonsoku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtZeigakuKani4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLabel64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtTokkiJiko4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLabel65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel67 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel68 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel70 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel74 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel75 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel76 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel77 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel78 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexDateTimeEditor1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor
        Me.lblHonnendoInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.WorkBook2 = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtHonnendoInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheet
        Me.lblHanteiInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblHanteiTanto = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.cboHanteiTanto = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.lblHenkoYohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexPanel6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optYo = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optHi = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.JalnorexLabel79 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLabel80 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKoteiGuide = New System.Windows.Forms.Label
        Me.gpbKoteiGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.btnAffirmation = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.pnlKentouInfo.SuspendLayout()
        Me.JalnorexPanel2.SuspendLayout()
        Me.JalnorexPanel3.SuspendLayout()
        Me.JalnorexPanel4.SuspendLayout()
        Me.JalnorexPanel5.SuspendLayout()
        Me.WorkBook2.SuspendLayout()
        Me.JalnorexPanel6.SuspendLayout()
        Me.gpbKoteiGuide.SuspendLayout()
        CType(Me.txtKi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKazeiUriage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariukeShz1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShire1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSetsubiToshi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaribaraiShz1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuHonsoku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuKani1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokkiJiko1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKazeiUriage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariukeShz2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShire2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSetsubiToshi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaribaraiShz2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuHonsoku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuKani2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokkiJiko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKazeiUriage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariukeShz3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShire3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSetsubiToshi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaribaraiShz3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuHonsoku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuKani3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokkiJiko3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKazeiUriage4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariukeShz4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShire4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSetsubiToshi4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaribaraiShz4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuHonsoku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuKani4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokkiJiko4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtHonnendoInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboHanteiTanto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexHeaderControl1
        '
        Me.JalnorexHeaderControl1.ActiveSubSystem = ""
        Me.JalnorexHeaderControl1.BackColor = System.Drawing.Color.White
        Me.JalnorexHeaderControl1.ColumnColor = System.Drawing.Color.White
        Me.JalnorexHeaderControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexHeaderControl1.IsKanendo = False
        Me.JalnorexHeaderControl1.KanendoImage = Nothing
        Me.JalnorexHeaderControl1.KomonKubun = 1
        Me.JalnorexHeaderControl1.KomonName = ""
        Me.JalnorexHeaderControl1.KomonNumber = ""
        Me.JalnorexHeaderControl1.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexHeaderControl1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexHeaderControl1.Name = "JalnorexHeaderControl1"
        Me.JalnorexHeaderControl1.NendoFrom = ""
        Me.JalnorexHeaderControl1.NendoTo = ""
        Me.JalnorexHeaderControl1.Size = New System.Drawing.Size(1016, 36)
        Me.JalnorexHeaderControl1.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexHeaderControl1.TabIndex = 10
        Me.JalnorexHeaderControl1.TabStop = False
        '
        'JalnorexFunctionControl1
        '
        Me.JalnorexFunctionControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexFunctionControl1.F10KeyText = "確認へ"
        Me.JalnorexFunctionControl1.F11Enabled = False
        Me.JalnorexFunctionControl1.F12KeyText = "終了"
        Me.JalnorexFunctionControl1.F2Enabled = False
        Me.JalnorexFunctionControl1.F3Enabled = False
        Me.JalnorexFunctionControl1.F4Enabled = False
        Me.JalnorexFunctionControl1.F5Enabled = False
        Me.JalnorexFunctionControl1.F6Enabled = False
        Me.JalnorexFunctionControl1.F7Enabled = False
        Me.JalnorexFunctionControl1.F8Enabled = False
        Me.JalnorexFunctionControl1.F9Enabled = False
        Me.JalnorexFunctionControl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexFunctionControl1.Location = New System.Drawing.Point(0, 636)
        Me.JalnorexFunctionControl1.Name = "JalnorexFunctionControl1"
        Me.JalnorexFunctionControl1.SF1Enabled = False
        Me.JalnorexFunctionControl1.SF2Enabled = False
        Me.JalnorexFunctionControl1.SF3Enabled = False
        Me.JalnorexFunctionControl1.SF4Enabled = False
        Me.JalnorexFunctionControl1.SF5Enabled = False
        Me.JalnorexFunctionControl1.SF6Enabled = False
        Me.JalnorexFunctionControl1.SF7Enabled = False
        Me.JalnorexFunctionControl1.SF8Enabled = False
        Me.JalnorexFunctionControl1.SF9Enabled = False
        Me.JalnorexFunctionControl1.SF10Enabled = False
        Me.JalnorexFunctionControl1.SF11Enabled = False
        Me.JalnorexFunctionControl1.SF12KeyText = "全終了"
        Me.JalnorexFunctionControl1.Size = New System.Drawing.Size(1016, 38)
        Me.JalnorexFunctionControl1.TabIndex = 11
        Me.JalnorexFunctionControl1.TabStop = False
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Location = New System.Drawing.Point(0, 674)
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        Me.JalnorexStatusBar1.Size = New System.Drawing.Size(1016, 22)
        Me.JalnorexStatusBar1.StatusPanelLoad = ""
        Me.JalnorexStatusBar1.TabIndex = 12
        '
        'lblKentouInfo
        '
        appearance1.TextHAlignAsString = "Left"
        appearance1.TextVAlignAsString = "Middle"
        appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblKentouInfo.Appearance = appearance1
        Me.lblKentouInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblKentouInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKentouInfo.Location = New System.Drawing.Point(8, 156)
        Me.lblKentouInfo.Name = "lblKentouInfo"
        Me.lblKentouInfo.Size = New System.Drawing.Size(200, 22)
        Me.lblKentouInfo.TabIndex = 201
        Me.lblKentouInfo.Text = "消費税検討情報"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.Location = New System.Drawing.Point(8, 178)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1000, 1)
        Me.JalnorexLine1.TabIndex = 202
        Me.JalnorexLine1.TabStop = False
        '
        'pnlKentouInfo
        '
        Me.pnlKentouInfo.AutoScroll = True
        Me.pnlKentouInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlKentouInfo.Controls.Add(Me.lblShinkokuInfo)
        Me.pnlKentouInfo.Controls.Add(Me.lblZenzennen)
        Me.pnlKentouInfo.Controls.Add(Me.lblZennen)
        Me.pnlKentouInfo.Controls.Add(Me.lblTonen)
        Me.pnlKentouInfo.Controls.Add(Me.lblYokunen)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel5)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel6)
        Me.pnlKentouInfo.Controls.Add(Me.lblKi)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel7)
        Me.pnlKentouInfo.Controls.Add(Me.lblJi)
        Me.pnlKentouInfo.Controls.Add(Me.lblItaru)
        Me.pnlKentouInfo.Controls.Add(Me.lblKazeiKbn)
        Me.pnlKentouInfo.Controls.Add(Me.lblGyoshuKbn)
        Me.pnlKentouInfo.Controls.Add(Me.lblKazeiUriage)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel8)
        Me.pnlKentouInfo.Controls.Add(Me.lblKamikiJunUriage)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel9)
        Me.pnlKentouInfo.Controls.Add(Me.lblKamikiKyuyoShiharaiGaku)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel10)
        Me.pnlKentouInfo.Controls.Add(Me.lblKariukeShz)
        Me.pnlKentouInfo.Controls.Add(Me.lblKazeiShire)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel19)
        Me.pnlKentouInfo.Controls.Add(Me.lblSetsubiToshi)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel20)
        Me.pnlKentouInfo.Controls.Add(Me.lblKariBaraiShz)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel21)
        Me.pnlKentouInfo.Controls.Add(Me.lblZeigakuHonsoku)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel22)
        Me.pnlKentouInfo.Controls.Add(Me.lblZeigakuKani)
        Me.pnlKentouInfo.Controls.Add(Me.lblTokkiJiko)
        Me.pnlKentouInfo.Controls.Add(Me.txtKi1)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel23)
        Me.pnlKentouInfo.Controls.Add(Me.txtJi1)
        Me.pnlKentouInfo.Controls.Add(Me.txtItaru1)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexPanel2)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai1shu1)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai2shu1)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai3shu1)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai4shu1)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai5shu1)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai6shu1)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiUriage1)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel24)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKazeiUriage1)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel25)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKyuyoShiharaiGaku1)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel26)
        Me.pnlKentouInfo.Controls.Add(Me.txtKariukeShz1)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel27)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiShire1)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel29)
        Me.pnlKentouInfo.Controls.Add(Me.txtSetsubiToshi1)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel30)
        Me.pnlKentouInfo.Controls.Add(Me.txtKaribaraiShz1)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel31)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuHonsoku1)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel32)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuKani1)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel33)
        Me.pnlKentouInfo.Controls.Add(Me.txtTokkiJiko1)
        Me.pnlKentouInfo.Controls.Add(Me.txtKi2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel34)
        Me.pnlKentouInfo.Controls.Add(Me.txtJi2)
        Me.pnlKentouInfo.Controls.Add(Me.txtItaru2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexPanel3)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai1shu2)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai2shu2)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai3shu2)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai4shu2)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai5shu2)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai6shu2)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiUriage2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel35)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKazeiUriage2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel36)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKyuyoShiharaiGaku2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel37)
        Me.pnlKentouInfo.Controls.Add(Me.txtKariukeShz2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel38)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiShire2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel39)
        Me.pnlKentouInfo.Controls.Add(Me.txtSetsubiToshi2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel40)
        Me.pnlKentouInfo.Controls.Add(Me.txtKaribaraiShz2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel42)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuHonsoku2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel43)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuKani2)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel44)
        Me.pnlKentouInfo.Controls.Add(Me.txtTokkiJiko2)
        Me.pnlKentouInfo.Controls.Add(Me.txtKi3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel45)
        Me.pnlKentouInfo.Controls.Add(Me.txtJi3)
        Me.pnlKentouInfo.Controls.Add(Me.txtItaru3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexPanel4)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai1shu3)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai2shu3)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai3shu3)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai4shu3)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai5shu3)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai6shu3)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiUriage3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel46)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKazeiUriage3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel47)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKyuyoShiharaiGaku3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel48)
        Me.pnlKentouInfo.Controls.Add(Me.txtKariukeShz3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel49)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiShire3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel50)
        Me.pnlKentouInfo.Controls.Add(Me.txtSetsubiToshi3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel51)
        Me.pnlKentouInfo.Controls.Add(Me.txtKaribaraiShz3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel52)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuHonsoku3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel53)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuKani3)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel54)
        Me.pnlKentouInfo.Controls.Add(Me.txtTokkiJiko3)
        Me.pnlKentouInfo.Controls.Add(Me.txtKi4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel55)
        Me.pnlKentouInfo.Controls.Add(Me.txtJi4)
        Me.pnlKentouInfo.Controls.Add(Me.txtItaru4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexPanel5)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai1shu4)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai2shu4)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai3shu4)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai4shu4)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai5shu4)
        Me.pnlKentouInfo.Controls.Add(Me.chkDai6shu4)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiUriage4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel56)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKazeiUriage4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel57)
        Me.pnlKentouInfo.Controls.Add(Me.txtKamikiKyuyoShiharaiGaku4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel58)
        Me.pnlKentouInfo.Controls.Add(Me.txtKariukeShz4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel59)
        Me.pnlKentouInfo.Controls.Add(Me.txtKazeiShire4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel60)
        Me.pnlKentouInfo.Controls.Add(Me.txtSetsubiToshi4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel61)
        Me.pnlKentouInfo.Controls.Add(Me.txtKaribaraiShz4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel62)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuHonsoku4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel63)
        Me.pnlKentouInfo.Controls.Add(Me.txtZeigakuKani4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel64)
        Me.pnlKentouInfo.Controls.Add(Me.txtTokkiJiko4)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel65)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel66)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel67)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel68)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel69)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel70)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel74)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel75)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel76)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel77)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexLabel78)
        Me.pnlKentouInfo.Controls.Add(Me.JalnorexDateTimeEditor1)
        Me.pnlKentouInfo.Location = New System.Drawing.Point(8, 182)
        Me.pnlKentouInfo.Name = "pnlKentouInfo"
        Me.pnlKentouInfo.Size = New System.Drawing.Size(1000, 374)
        Me.pnlKentouInfo.TabIndex = 0
        '
        'lblShinkokuInfo
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblShinkokuInfo.Appearance = appearance2
        Me.lblShinkokuInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokuInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuInfo.Location = New System.Drawing.Point(2, 2)
        Me.lblShinkokuInfo.Name = "lblShinkokuInfo"
        Me.lblShinkokuInfo.Size = New System.Drawing.Size(218, 24)
        Me.lblShinkokuInfo.TabIndex = 203
        Me.lblShinkokuInfo.Text = "申告情報"
        '
        'lblZenzennen
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblZenzennen.Appearance = appearance3
        Me.lblZenzennen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenzennen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenzennen.Location = New System.Drawing.Point(224, 2)
        Me.lblZenzennen.Name = "lblZenzennen"
        Me.lblZenzennen.Size = New System.Drawing.Size(186, 24)
        Me.lblZenzennen.TabIndex = 204
        Me.lblZenzennen.Text = "前々年"
        '
        'lblZennen
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblZennen.Appearance = appearance4
        Me.lblZennen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZennen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennen.Location = New System.Drawing.Point(414, 2)
        Me.lblZennen.Name = "lblZennen"
        Me.lblZennen.Size = New System.Drawing.Size(186, 24)
        Me.lblZennen.TabIndex = 205
        Me.lblZennen.Text = "前年"
        '
        'lblTonen
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblTonen.Appearance = appearance5
        Me.lblTonen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTonen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTonen.Location = New System.Drawing.Point(604, 2)
        Me.lblTonen.Name = "lblTonen"
        Me.lblTonen.Size = New System.Drawing.Size(186, 24)
        Me.lblTonen.TabIndex = 206
        Me.lblTonen.Text = "当年"
        '
        'lblYokunen
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblYokunen.Appearance = appearance6
        Me.lblYokunen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokunen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokunen.Location = New System.Drawing.Point(794, 2)
        Me.lblYokunen.Name = "lblYokunen"
        Me.lblYokunen.Size = New System.Drawing.Size(186, 24)
        Me.lblYokunen.TabIndex = 207
        Me.lblYokunen.Text = "翌年"
        '
        'JalnorexLabel3
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.JalnorexLabel3.Appearance = appearance7
        Me.JalnorexLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel3.Location = New System.Drawing.Point(224, 28)
        Me.JalnorexLabel3.Name = "JalnorexLabel3"
        Me.JalnorexLabel3.Size = New System.Drawing.Size(186, 20)
        Me.JalnorexLabel3.TabIndex = 208
        Me.JalnorexLabel3.Text = "（当年－２）"
        '
        'JalnorexLabel4
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.JalnorexLabel4.Appearance = appearance8
        Me.JalnorexLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel4.Location = New System.Drawing.Point(414, 28)
        Me.JalnorexLabel4.Name = "JalnorexLabel4"
        Me.JalnorexLabel4.Size = New System.Drawing.Size(186, 20)
        Me.JalnorexLabel4.TabIndex = 209
        Me.JalnorexLabel4.Text = "（当年－１）"
        '
        'JalnorexLabel5
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.JalnorexLabel5.Appearance = appearance9
        Me.JalnorexLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel5.Location = New System.Drawing.Point(604, 28)
        Me.JalnorexLabel5.Name = "JalnorexLabel5"
        Me.JalnorexLabel5.Size = New System.Drawing.Size(186, 20)
        Me.JalnorexLabel5.TabIndex = 210
        Me.JalnorexLabel5.Text = "（当年）"
        '
        'JalnorexLabel6
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.JalnorexLabel6.Appearance = appearance10
        Me.JalnorexLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel6.Location = New System.Drawing.Point(794, 28)
        Me.JalnorexLabel6.Name = "JalnorexLabel6"
        Me.JalnorexLabel6.Size = New System.Drawing.Size(186, 20)
        Me.JalnorexLabel6.TabIndex = 211
        Me.JalnorexLabel6.Text = "（当年＋１）"
        '
        'lblKi
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblKi.Appearance = appearance11
        Me.lblKi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKi.Location = New System.Drawing.Point(2, 50)
        Me.lblKi.Name = "lblKi"
        Me.lblKi.Size = New System.Drawing.Size(218, 24)
        Me.lblKi.TabIndex = 212
        Me.lblKi.Text = "期数"
        '
        'JalnorexLabel7
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.JalnorexLabel7.Appearance = appearance12
        Me.JalnorexLabel7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel7.Location = New System.Drawing.Point(2, 76)
        Me.JalnorexLabel7.Name = "JalnorexLabel7"
        Me.JalnorexLabel7.Size = New System.Drawing.Size(104, 50)
        Me.JalnorexLabel7.TabIndex = 213
        Me.JalnorexLabel7.Text = "事業年度"
        '
        'lblJi
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblJi.Appearance = appearance13
        Me.lblJi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJi.Location = New System.Drawing.Point(108, 76)
        Me.lblJi.Name = "lblJi"
        Me.lblJi.Size = New System.Drawing.Size(112, 24)
        Me.lblJi.TabIndex = 214
        Me.lblJi.Text = "自"
        '
        'lblItaru
        '
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblItaru.Appearance = appearance14
        Me.lblItaru.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblItaru.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItaru.Location = New System.Drawing.Point(108, 102)
        Me.lblItaru.Name = "lblItaru"
        Me.lblItaru.Size = New System.Drawing.Size(112, 24)
        Me.lblItaru.TabIndex = 215
        Me.lblItaru.Text = "至"
        '
        'lblKazeiKbn
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblKazeiKbn.Appearance = appearance15
        Me.lblKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiKbn.Location = New System.Drawing.Point(2, 128)
        Me.lblKazeiKbn.Name = "lblKazeiKbn"
        Me.lblKazeiKbn.Size = New System.Drawing.Size(218, 70)
        Me.lblKazeiKbn.TabIndex = 216
        Me.lblKazeiKbn.Text = "課税区分"
        '
        'lblGyoshuKbn
        '
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblGyoshuKbn.Appearance = appearance16
        Me.lblGyoshuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyoshuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoshuKbn.Location = New System.Drawing.Point(2, 200)
        Me.lblGyoshuKbn.Name = "lblGyoshuKbn"
        Me.lblGyoshuKbn.Size = New System.Drawing.Size(218, 122)
        Me.lblGyoshuKbn.TabIndex = 217
        Me.lblGyoshuKbn.Text = "事業区分（簡易課税）"
        '
        'lblKazeiUriage
        '
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage.Appearance = appearance17
        Me.lblKazeiUriage.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage.Location = New System.Drawing.Point(2, 324)
        Me.lblKazeiUriage.Name = "lblKazeiUriage"
        Me.lblKazeiUriage.Size = New System.Drawing.Size(104, 24)
        Me.lblKazeiUriage.TabIndex = 218
        Me.lblKazeiUriage.Text = "課税売上高"
        '
        'JalnorexLabel8
        '
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.JalnorexLabel8.Appearance = appearance18
        Me.JalnorexLabel8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel8.Location = New System.Drawing.Point(108, 324)
        Me.JalnorexLabel8.Name = "JalnorexLabel8"
        Me.JalnorexLabel8.Size = New System.Drawing.Size(112, 24)
        Me.JalnorexLabel8.TabIndex = 219
        Me.JalnorexLabel8.Text = "（税込）"
        '
        'lblKamikiJunUriage
        '
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        Me.lblKamikiJunUriage.Appearance = appearance19
        Me.lblKamikiJunUriage.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKamikiJunUriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamikiJunUriage.Location = New System.Drawing.Point(2, 350)
        Me.lblKamikiJunUriage.Name = "lblKamikiJunUriage"
        Me.lblKamikiJunUriage.Size = New System.Drawing.Size(104, 24)
        Me.lblKamikiJunUriage.TabIndex = 220
        Me.lblKamikiJunUriage.Text = "上期課税売上高"
        '
        'JalnorexLabel9
        '
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Middle"
        Me.JalnorexLabel9.Appearance = appearance20
        Me.JalnorexLabel9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel9.Location = New System.Drawing.Point(108, 350)
        Me.JalnorexLabel9.Name = "JalnorexLabel9"
        Me.JalnorexLabel9.Size = New System.Drawing.Size(112, 24)
        Me.JalnorexLabel9.TabIndex = 221
        Me.JalnorexLabel9.Text = "（前期＞１年のみ）"
        '
        'lblKamikiKyuyoShiharaiGaku
        '
        appearance21.TextHAlignAsString = "Center"
        appearance21.TextVAlignAsString = "Middle"
        Me.lblKamikiKyuyoShiharaiGaku.Appearance = appearance21
        Me.lblKamikiKyuyoShiharaiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKamikiKyuyoShiharaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamikiKyuyoShiharaiGaku.Location = New System.Drawing.Point(2, 376)
        Me.lblKamikiKyuyoShiharaiGaku.Name = "lblKamikiKyuyoShiharaiGaku"
        Me.lblKamikiKyuyoShiharaiGaku.Size = New System.Drawing.Size(104, 24)
        Me.lblKamikiKyuyoShiharaiGaku.TabIndex = 222
        Me.lblKamikiKyuyoShiharaiGaku.Text = "上期給与等支払額"
        '
        'JalnorexLabel10
        '
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Middle"
        Me.JalnorexLabel10.Appearance = appearance22
        Me.JalnorexLabel10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel10.Location = New System.Drawing.Point(108, 376)
        Me.JalnorexLabel10.Name = "JalnorexLabel10"
        Me.JalnorexLabel10.Size = New System.Drawing.Size(112, 24)
        Me.JalnorexLabel10.TabIndex = 223
        Me.JalnorexLabel10.Text = "（前期＞１年のみ）"
        '
        'lblKariukeShz
        '
        appearance23.TextHAlignAsString = "Center"
        appearance23.TextVAlignAsString = "Middle"
        Me.lblKariukeShz.Appearance = appearance23
        Me.lblKariukeShz.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKariukeShz.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariukeShz.Location = New System.Drawing.Point(2, 402)
        Me.lblKariukeShz.Name = "lblKariukeShz"
        Me.lblKariukeShz.Size = New System.Drawing.Size(218, 24)
        Me.lblKariukeShz.TabIndex = 224
        Me.lblKariukeShz.Text = "仮受消費税"
        '
        'lblKazeiShire
        '
        appearance24.TextHAlignAsString = "Center"
        appearance24.TextVAlignAsString = "Middle"
        Me.lblKazeiShire.Appearance = appearance24
        Me.lblKazeiShire.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShire.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShire.Location = New System.Drawing.Point(2, 428)
        Me.lblKazeiShire.Name = "lblKazeiShire"
        Me.lblKazeiShire.Size = New System.Drawing.Size(104, 24)
        Me.lblKazeiShire.TabIndex = 225
        Me.lblKazeiShire.Text = "課税仕入れ金額"
        '
        'JalnorexLabel19
        '
        appearance25.TextHAlignAsString = "Center"
        appearance25.TextVAlignAsString = "Middle"
        Me.JalnorexLabel19.Appearance = appearance25
        Me.JalnorexLabel19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel19.Location = New System.Drawing.Point(108, 428)
        Me.JalnorexLabel19.Name = "JalnorexLabel19"
        Me.JalnorexLabel19.Size = New System.Drawing.Size(112, 24)
        Me.JalnorexLabel19.TabIndex = 226
        Me.JalnorexLabel19.Text = "（税込）"
        '
        'lblSetsubiToshi
        '
        appearance26.TextHAlignAsString = "Center"
        appearance26.TextVAlignAsString = "Middle"
        Me.lblSetsubiToshi.Appearance = appearance26
        Me.lblSetsubiToshi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSetsubiToshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetsubiToshi.Location = New System.Drawing.Point(2, 454)
        Me.lblSetsubiToshi.Name = "lblSetsubiToshi"
        Me.lblSetsubiToshi.Size = New System.Drawing.Size(104, 24)
        Me.lblSetsubiToshi.TabIndex = 227
        Me.lblSetsubiToshi.Text = "設備投資額"
        '
        'JalnorexLabel20
        '
        appearance27.TextHAlignAsString = "Center"
        appearance27.TextVAlignAsString = "Middle"
        Me.JalnorexLabel20.Appearance = appearance27
        Me.JalnorexLabel20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel20.Location = New System.Drawing.Point(108, 454)
        Me.JalnorexLabel20.Name = "JalnorexLabel20"
        Me.JalnorexLabel20.Size = New System.Drawing.Size(112, 24)
        Me.JalnorexLabel20.TabIndex = 228
        Me.JalnorexLabel20.Text = "（税込）"
        '
        'lblKariBaraiShz
        '
        appearance28.TextHAlignAsString = "Center"
        appearance28.TextVAlignAsString = "Middle"
        Me.lblKariBaraiShz.Appearance = appearance28
        Me.lblKariBaraiShz.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKariBaraiShz.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariBaraiShz.Location = New System.Drawing.Point(2, 480)
        Me.lblKariBaraiShz.Name = "lblKariBaraiShz"
        Me.lblKariBaraiShz.Size = New System.Drawing.Size(218, 24)
        Me.lblKariBaraiShz.TabIndex = 229
        Me.lblKariBaraiShz.Text = "仮払消費税"
        '
        'JalnorexLabel21
        '
        appearance29.TextHAlignAsString = "Center"
        appearance29.TextVAlignAsString = "Middle"
        Me.JalnorexLabel21.Appearance = appearance29
        Me.JalnorexLabel21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel21.Location = New System.Drawing.Point(2, 506)
        Me.JalnorexLabel21.Name = "JalnorexLabel21"
        Me.JalnorexLabel21.Size = New System.Drawing.Size(104, 24)
        Me.JalnorexLabel21.TabIndex = 230
        Me.JalnorexLabel21.Text = "納付すべき税額"
        '
        'lblZeigakuHonsoku
        '
        appearance30.TextHAlignAsString = "Center"
        appearance30.TextVAlignAsString = "Middle"
        Me.lblZeigakuHonsoku.Appearance = appearance30
        Me.lblZeigakuHonsoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuHonsoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuHonsoku.Location = New System.Drawing.Point(108, 506)
        Me.lblZeigakuHonsoku.Name = "lblZeigakuHonsoku"
        Me.lblZeigakuHonsoku.Size = New System.Drawing.Size(112, 24)
        Me.lblZeigakuHonsoku.TabIndex = 231
        Me.lblZeigakuHonsoku.Text = "本則課税"
        '
        'JalnorexLabel22
        '
        appearance31.TextHAlignAsString = "Center"
        appearance31.TextVAlignAsString = "Middle"
        Me.JalnorexLabel22.Appearance = appearance31
        Me.JalnorexLabel22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel22.Location = New System.Drawing.Point(2, 532)
        Me.JalnorexLabel22.Name = "JalnorexLabel22"
        Me.JalnorexLabel22.Size = New System.Drawing.Size(104, 24)
        Me.JalnorexLabel22.TabIndex = 232
        Me.JalnorexLabel22.Text = "（参考）"
        '
        'lblZeigakuKani
        '
        appearance32.TextHAlignAsString = "Center"
        appearance32.TextVAlignAsString = "Middle"
        Me.lblZeigakuKani.Appearance = appearance32
        Me.lblZeigakuKani.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKani.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKani.Location = New System.Drawing.Point(108, 532)
        Me.lblZeigakuKani.Name = "lblZeigakuKani"
        Me.lblZeigakuKani.Size = New System.Drawing.Size(112, 24)
        Me.lblZeigakuKani.TabIndex = 233
        Me.lblZeigakuKani.Text = "簡易課税"
        '
        'lblTokkiJiko
        '
        appearance33.TextHAlignAsString = "Center"
        appearance33.TextVAlignAsString = "Middle"
        Me.lblTokkiJiko.Appearance = appearance33
        Me.lblTokkiJiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokkiJiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokkiJiko.Location = New System.Drawing.Point(2, 558)
        Me.lblTokkiJiko.Name = "lblTokkiJiko"
        Me.lblTokkiJiko.Size = New System.Drawing.Size(218, 62)
        Me.lblTokkiJiko.TabIndex = 234
        Me.lblTokkiJiko.Text = "特記事項"
        '
        'txtKi1
        '
        Me.txtKi1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0", "", "", "-", "", "", "")
        Me.txtKi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKi1.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.txtKi1.Location = New System.Drawing.Point(224, 50)
        Me.txtKi1.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtKi1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKi1.Name = "txtKi1"
        Me.txtKi1.Size = New System.Drawing.Size(100, 24)
        Me.txtKi1.TabIndex = 0
        Me.txtKi1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKi1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKi1.Value = Nothing
        '
        'JalnorexLabel23
        '
        appearance34.TextHAlignAsString = "Center"
        appearance34.TextVAlignAsString = "Middle"
        Me.JalnorexLabel23.Appearance = appearance34
        Me.JalnorexLabel23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel23.Location = New System.Drawing.Point(326, 50)
        Me.JalnorexLabel23.Name = "JalnorexLabel23"
        Me.JalnorexLabel23.Size = New System.Drawing.Size(40, 24)
        Me.JalnorexLabel23.TabIndex = 235
        Me.JalnorexLabel23.Text = "期"
        '
        'txtJi1
        '
        Me.txtJi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJi1.Location = New System.Drawing.Point(224, 76)
        Me.txtJi1.Name = "txtJi1"
        Me.txtJi1.Size = New System.Drawing.Size(184, 24)
        Me.txtJi1.TabIndex = 1
        '
        'txtItaru1
        '
        Me.txtItaru1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtItaru1.Location = New System.Drawing.Point(224, 102)
        Me.txtItaru1.Name = "txtItaru1"
        Me.txtItaru1.Size = New System.Drawing.Size(184, 24)
        Me.txtItaru1.TabIndex = 2
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Controls.Add(Me.optHonsoku1)
        Me.JalnorexPanel2.Controls.Add(Me.optKani1)
        Me.JalnorexPanel2.Controls.Add(Me.optMenzei1)
        Me.JalnorexPanel2.Location = New System.Drawing.Point(224, 128)
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(186, 70)
        Me.JalnorexPanel2.TabIndex = 3
        '
        'optHonsoku1
        '
        Me.optHonsoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHonsoku1.Location = New System.Drawing.Point(2, 0)
        Me.optHonsoku1.Name = "optHonsoku1"
        Me.optHonsoku1.Size = New System.Drawing.Size(110, 22)
        Me.optHonsoku1.TabIndex = 0
        Me.optHonsoku1.TabStop = True
        Me.optHonsoku1.Text = "本則課税"
        '
        'optKani1
        '
        Me.optKani1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKani1.Location = New System.Drawing.Point(2, 23)
        Me.optKani1.Name = "optKani1"
        Me.optKani1.Size = New System.Drawing.Size(110, 22)
        Me.optKani1.TabIndex = 1
        Me.optKani1.TabStop = True
        Me.optKani1.Text = "簡易課税"
        '
        'optMenzei1
        '
        Me.optMenzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMenzei1.Location = New System.Drawing.Point(2, 46)
        Me.optMenzei1.Name = "optMenzei1"
        Me.optMenzei1.Size = New System.Drawing.Size(110, 22)
        Me.optMenzei1.TabIndex = 2
        Me.optMenzei1.TabStop = True
        Me.optMenzei1.Text = "免税事業者"
        '
        'chkDai1shu1
        '
        Me.chkDai1shu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai1shu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai1shu1.Location = New System.Drawing.Point(226, 200)
        Me.chkDai1shu1.Name = "chkDai1shu1"
        Me.chkDai1shu1.Size = New System.Drawing.Size(110, 20)
        Me.chkDai1shu1.TabIndex = 4
        Me.chkDai1shu1.Text = "第1種"
        '
        'chkDai2shu1
        '
        Me.chkDai2shu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai2shu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai2shu1.Location = New System.Drawing.Point(226, 220)
        Me.chkDai2shu1.Name = "chkDai2shu1"
        Me.chkDai2shu1.Size = New System.Drawing.Size(110, 20)
        Me.chkDai2shu1.TabIndex = 5
        Me.chkDai2shu1.Text = "第2種"
        '
        'chkDai3shu1
        '
        Me.chkDai3shu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai3shu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai3shu1.Location = New System.Drawing.Point(226, 240)
        Me.chkDai3shu1.Name = "chkDai3shu1"
        Me.chkDai3shu1.Size = New System.Drawing.Size(110, 20)
        Me.chkDai3shu1.TabIndex = 6
        Me.chkDai3shu1.Text = "第3種"
        '
        'chkDai4shu1
        '
        Me.chkDai4shu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai4shu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai4shu1.Location = New System.Drawing.Point(226, 260)
        Me.chkDai4shu1.Name = "chkDai4shu1"
        Me.chkDai4shu1.Size = New System.Drawing.Size(110, 20)
        Me.chkDai4shu1.TabIndex = 7
        Me.chkDai4shu1.Text = "第4種"
        '
        'chkDai5shu1
        '
        Me.chkDai5shu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai5shu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai5shu1.Location = New System.Drawing.Point(226, 280)
        Me.chkDai5shu1.Name = "chkDai5shu1"
        Me.chkDai5shu1.Size = New System.Drawing.Size(110, 20)
        Me.chkDai5shu1.TabIndex = 8
        Me.chkDai5shu1.Text = "第5種"
        '
        'chkDai6shu1
        '
        Me.chkDai6shu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai6shu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai6shu1.Location = New System.Drawing.Point(226, 300)
        Me.chkDai6shu1.Name = "chkDai6shu1"
        Me.chkDai6shu1.Size = New System.Drawing.Size(110, 20)
        Me.chkDai6shu1.TabIndex = 9
        Me.chkDai6shu1.Text = "第6種"
        '
        'txtKazeiUriage1
        '
        Me.txtKazeiUriage1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiUriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiUriage1.Location = New System.Drawing.Point(224, 324)
        Me.txtKazeiUriage1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriage1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriage1.Name = "txtKazeiUriage1"
        Me.txtKazeiUriage1.Size = New System.Drawing.Size(160, 24)
        Me.txtKazeiUriage1.TabIndex = 10
        Me.txtKazeiUriage1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriage1.Value = Nothing
        '
        'JalnorexLabel24
        '
        appearance35.TextHAlignAsString = "Center"
        appearance35.TextVAlignAsString = "Middle"
        Me.JalnorexLabel24.Appearance = appearance35
        Me.JalnorexLabel24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel24.Location = New System.Drawing.Point(386, 324)
        Me.JalnorexLabel24.Name = "JalnorexLabel24"
        Me.JalnorexLabel24.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel24.TabIndex = 236
        Me.JalnorexLabel24.Text = "円"
        '
        'txtKamikiKazeiUriage1
        '
        Me.txtKamikiKazeiUriage1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKazeiUriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKazeiUriage1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKazeiUriage1.Location = New System.Drawing.Point(224, 350)
        Me.txtKamikiKazeiUriage1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamikiKazeiUriage1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamikiKazeiUriage1.Name = "txtKamikiKazeiUriage1"
        Me.txtKamikiKazeiUriage1.Size = New System.Drawing.Size(160, 24)
        Me.txtKamikiKazeiUriage1.TabIndex = 11
        Me.txtKamikiKazeiUriage1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamikiKazeiUriage1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKamikiKazeiUriage1.Value = Nothing
        '
        'JalnorexLabel25
        '
        appearance36.TextHAlignAsString = "Center"
        appearance36.TextVAlignAsString = "Middle"
        Me.JalnorexLabel25.Appearance = appearance36
        Me.JalnorexLabel25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel25.Location = New System.Drawing.Point(386, 350)
        Me.JalnorexLabel25.Name = "JalnorexLabel25"
        Me.JalnorexLabel25.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel25.TabIndex = 237
        Me.JalnorexLabel25.Text = "円"
        '
        'txtKamikiKyuyoShiharaiGaku1
        '
        Me.txtKamikiKyuyoShiharaiGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKyuyoShiharaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKyuyoShiharaiGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKyuyoShiharaiGaku1.Location = New System.Drawing.Point(224, 376)
        Me.txtKamikiKyuyoShiharaiGaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamikiKyuyoShiharaiGaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamikiKyuyoShiharaiGaku1.Name = "txtKamikiKyuyoShiharaiGaku1"
        Me.txtKamikiKyuyoShiharaiGaku1.Size = New System.Drawing.Size(160, 24)
        Me.txtKamikiKyuyoShiharaiGaku1.TabIndex = 12
        Me.txtKamikiKyuyoShiharaiGaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamikiKyuyoShiharaiGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKamikiKyuyoShiharaiGaku1.Value = Nothing
        '
        'JalnorexLabel26
        '
        appearance37.TextHAlignAsString = "Center"
        appearance37.TextVAlignAsString = "Middle"
        Me.JalnorexLabel26.Appearance = appearance37
        Me.JalnorexLabel26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel26.Location = New System.Drawing.Point(386, 376)
        Me.JalnorexLabel26.Name = "JalnorexLabel26"
        Me.JalnorexLabel26.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel26.TabIndex = 238
        Me.JalnorexLabel26.Text = "円"
        '
        'txtKariukeShz1
        '
        Me.txtKariukeShz1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKariukeShz1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariukeShz1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKariukeShz1.Location = New System.Drawing.Point(224, 402)
        Me.txtKariukeShz1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKariukeShz1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKariukeShz1.Name = "txtKariukeShz1"
        Me.txtKariukeShz1.Size = New System.Drawing.Size(160, 24)
        Me.txtKariukeShz1.TabIndex = 13
        Me.txtKariukeShz1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKariukeShz1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariukeShz1.Value = Nothing
        '
        'JalnorexLabel27
        '
        appearance38.TextHAlignAsString = "Center"
        appearance38.TextVAlignAsString = "Middle"
        Me.JalnorexLabel27.Appearance = appearance38
        Me.JalnorexLabel27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel27.Location = New System.Drawing.Point(386, 402)
        Me.JalnorexLabel27.Name = "JalnorexLabel27"
        Me.JalnorexLabel27.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel27.TabIndex = 239
        Me.JalnorexLabel27.Text = "円"
        '
        'txtKazeiShire1
        '
        Me.txtKazeiShire1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiShire1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShire1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiShire1.Location = New System.Drawing.Point(224, 428)
        Me.txtKazeiShire1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShire1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShire1.Name = "txtKazeiShire1"
        Me.txtKazeiShire1.Size = New System.Drawing.Size(160, 24)
        Me.txtKazeiShire1.TabIndex = 14
        Me.txtKazeiShire1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiShire1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShire1.Value = Nothing
        '
        'JalnorexLabel29
        '
        appearance39.TextHAlignAsString = "Center"
        appearance39.TextVAlignAsString = "Middle"
        Me.JalnorexLabel29.Appearance = appearance39
        Me.JalnorexLabel29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel29.Location = New System.Drawing.Point(386, 428)
        Me.JalnorexLabel29.Name = "JalnorexLabel29"
        Me.JalnorexLabel29.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel29.TabIndex = 240
        Me.JalnorexLabel29.Text = "円"
        '
        'txtSetsubiToshi1
        '
        Me.txtSetsubiToshi1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtSetsubiToshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSetsubiToshi1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtSetsubiToshi1.Location = New System.Drawing.Point(224, 454)
        Me.txtSetsubiToshi1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSetsubiToshi1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSetsubiToshi1.Name = "txtSetsubiToshi1"
        Me.txtSetsubiToshi1.Size = New System.Drawing.Size(160, 24)
        Me.txtSetsubiToshi1.TabIndex = 15
        Me.txtSetsubiToshi1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSetsubiToshi1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSetsubiToshi1.Value = Nothing
        '
        'JalnorexLabel30
        '
        appearance40.TextHAlignAsString = "Center"
        appearance40.TextVAlignAsString = "Middle"
        Me.JalnorexLabel30.Appearance = appearance40
        Me.JalnorexLabel30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel30.Location = New System.Drawing.Point(386, 454)
        Me.JalnorexLabel30.Name = "JalnorexLabel30"
        Me.JalnorexLabel30.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel30.TabIndex = 241
        Me.JalnorexLabel30.Text = "円"
        '
        'txtKaribaraiShz1
        '
        Me.txtKaribaraiShz1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaribaraiShz1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaribaraiShz1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaribaraiShz1.Location = New System.Drawing.Point(224, 480)
        Me.txtKaribaraiShz1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaribaraiShz1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaribaraiShz1.Name = "txtKaribaraiShz1"
        Me.txtKaribaraiShz1.Size = New System.Drawing.Size(160, 24)
        Me.txtKaribaraiShz1.TabIndex = 16
        Me.txtKaribaraiShz1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaribaraiShz1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaribaraiShz1.Value = Nothing
        '
        'JalnorexLabel31
        '
        appearance41.TextHAlignAsString = "Center"
        appearance41.TextVAlignAsString = "Middle"
        Me.JalnorexLabel31.Appearance = appearance41
        Me.JalnorexLabel31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel31.Location = New System.Drawing.Point(386, 480)
        Me.JalnorexLabel31.Name = "JalnorexLabel31"
        Me.JalnorexLabel31.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel31.TabIndex = 242
        Me.JalnorexLabel31.Text = "円"
        '
        'txtZeigakuHonsoku1
        '
        Me.txtZeigakuHonsoku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuHonsoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuHonsoku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuHonsoku1.Location = New System.Drawing.Point(224, 506)
        Me.txtZeigakuHonsoku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtZeigakuHonsoku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtZeigakuHonsoku1.Name = "txtZeigakuHonsoku1"
        Me.txtZeigakuHonsoku1.Size = New System.Drawing.Size(160, 24)
        Me.txtZeigakuHonsoku1.TabIndex = 17
        Me.txtZeigakuHonsoku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZeigakuHonsoku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigakuHonsoku1.Value = Nothing
        '
        'JalnorexLabel32
        '
        appearance42.TextHAlignAsString = "Center"
        appearance42.TextVAlignAsString = "Middle"
        Me.JalnorexLabel32.Appearance = appearance42
        Me.JalnorexLabel32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel32.Location = New System.Drawing.Point(386, 506)
        Me.JalnorexLabel32.Name = "JalnorexLabel32"
        Me.JalnorexLabel32.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel32.TabIndex = 243
        Me.JalnorexLabel32.Text = "円"
        '
        'txtZeigakuKani1
        '
        Me.txtZeigakuKani1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuKani1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuKani1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuKani1.Location = New System.Drawing.Point(224, 532)
        Me.txtZeigakuKani1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtZeigakuKani1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtZeigakuKani1.Name = "txtZeigakuKani1"
        Me.txtZeigakuKani1.Size = New System.Drawing.Size(160, 24)
        Me.txtZeigakuKani1.TabIndex = 18
        Me.txtZeigakuKani1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZeigakuKani1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigakuKani1.Value = Nothing
        '
        'JalnorexLabel33
        '
        appearance43.TextHAlignAsString = "Center"
        appearance43.TextVAlignAsString = "Middle"
        Me.JalnorexLabel33.Appearance = appearance43
        Me.JalnorexLabel33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel33.Location = New System.Drawing.Point(386, 532)
        Me.JalnorexLabel33.Name = "JalnorexLabel33"
        Me.JalnorexLabel33.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel33.TabIndex = 244
        Me.JalnorexLabel33.Text = "円"
        '
        'txtTokkiJiko1
        '
        Me.txtTokkiJiko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokkiJiko1.Location = New System.Drawing.Point(224, 558)
        Me.txtTokkiJiko1.Name = "txtTokkiJiko1"
        Me.txtTokkiJiko1.Size = New System.Drawing.Size(186, 62)
        Me.txtTokkiJiko1.TabIndex = 19
        '
        'txtKi2
        '
        Me.txtKi2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0", "", "", "-", "", "", "")
        Me.txtKi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKi2.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.txtKi2.Location = New System.Drawing.Point(414, 50)
        Me.txtKi2.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtKi2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKi2.Name = "txtKi2"
        Me.txtKi2.Size = New System.Drawing.Size(100, 24)
        Me.txtKi2.TabIndex = 20
        Me.txtKi2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKi2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKi2.Value = Nothing
        '
        'JalnorexLabel34
        '
        appearance44.TextHAlignAsString = "Center"
        appearance44.TextVAlignAsString = "Middle"
        Me.JalnorexLabel34.Appearance = appearance44
        Me.JalnorexLabel34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel34.Location = New System.Drawing.Point(516, 50)
        Me.JalnorexLabel34.Name = "JalnorexLabel34"
        Me.JalnorexLabel34.Size = New System.Drawing.Size(40, 24)
        Me.JalnorexLabel34.TabIndex = 245
        Me.JalnorexLabel34.Text = "期"
        '
        'txtJi2
        '
        Me.txtJi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJi2.Location = New System.Drawing.Point(414, 76)
        Me.txtJi2.Name = "txtJi2"
        Me.txtJi2.Size = New System.Drawing.Size(184, 24)
        Me.txtJi2.TabIndex = 21
        '
        'txtItaru2
        '
        Me.txtItaru2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtItaru2.Location = New System.Drawing.Point(414, 102)
        Me.txtItaru2.Name = "txtItaru2"
        Me.txtItaru2.Size = New System.Drawing.Size(184, 24)
        Me.txtItaru2.TabIndex = 22
        '
        'JalnorexPanel3
        '
        Me.JalnorexPanel3.Controls.Add(Me.optHonsoku2)
        Me.JalnorexPanel3.Controls.Add(Me.optKani2)
        Me.JalnorexPanel3.Controls.Add(Me.optMenzei2)
        Me.JalnorexPanel3.Location = New System.Drawing.Point(414, 128)
        Me.JalnorexPanel3.Name = "JalnorexPanel3"
        Me.JalnorexPanel3.Size = New System.Drawing.Size(186, 70)
        Me.JalnorexPanel3.TabIndex = 23
        '
        'optHonsoku2
        '
        Me.optHonsoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHonsoku2.Location = New System.Drawing.Point(2, 0)
        Me.optHonsoku2.Name = "optHonsoku2"
        Me.optHonsoku2.Size = New System.Drawing.Size(110, 22)
        Me.optHonsoku2.TabIndex = 0
        Me.optHonsoku2.TabStop = True
        Me.optHonsoku2.Text = "本則課税"
        '
        'optKani2
        '
        Me.optKani2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKani2.Location = New System.Drawing.Point(2, 23)
        Me.optKani2.Name = "optKani2"
        Me.optKani2.Size = New System.Drawing.Size(110, 22)
        Me.optKani2.TabIndex = 1
        Me.optKani2.TabStop = True
        Me.optKani2.Text = "簡易課税"
        '
        'optMenzei2
        '
        Me.optMenzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMenzei2.Location = New System.Drawing.Point(2, 46)
        Me.optMenzei2.Name = "optMenzei2"
        Me.optMenzei2.Size = New System.Drawing.Size(110, 22)
        Me.optMenzei2.TabIndex = 2
        Me.optMenzei2.TabStop = True
        Me.optMenzei2.Text = "免税事業者"
        '
        'chkDai1shu2
        '
        Me.chkDai1shu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai1shu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai1shu2.Location = New System.Drawing.Point(416, 200)
        Me.chkDai1shu2.Name = "chkDai1shu2"
        Me.chkDai1shu2.Size = New System.Drawing.Size(110, 20)
        Me.chkDai1shu2.TabIndex = 24
        Me.chkDai1shu2.Text = "第1種"
        '
        'chkDai2shu2
        '
        Me.chkDai2shu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai2shu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai2shu2.Location = New System.Drawing.Point(416, 220)
        Me.chkDai2shu2.Name = "chkDai2shu2"
        Me.chkDai2shu2.Size = New System.Drawing.Size(110, 20)
        Me.chkDai2shu2.TabIndex = 25
        Me.chkDai2shu2.Text = "第2種"
        '
        'chkDai3shu2
        '
        Me.chkDai3shu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai3shu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai3shu2.Location = New System.Drawing.Point(416, 240)
        Me.chkDai3shu2.Name = "chkDai3shu2"
        Me.chkDai3shu2.Size = New System.Drawing.Size(110, 20)
        Me.chkDai3shu2.TabIndex = 26
        Me.chkDai3shu2.Text = "第3種"
        '
        'chkDai4shu2
        '
        Me.chkDai4shu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai4shu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai4shu2.Location = New System.Drawing.Point(416, 260)
        Me.chkDai4shu2.Name = "chkDai4shu2"
        Me.chkDai4shu2.Size = New System.Drawing.Size(110, 20)
        Me.chkDai4shu2.TabIndex = 27
        Me.chkDai4shu2.Text = "第4種"
        '
        'chkDai5shu2
        '
        Me.chkDai5shu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai5shu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai5shu2.Location = New System.Drawing.Point(416, 280)
        Me.chkDai5shu2.Name = "chkDai5shu2"
        Me.chkDai5shu2.Size = New System.Drawing.Size(110, 20)
        Me.chkDai5shu2.TabIndex = 28
        Me.chkDai5shu2.Text = "第5種"
        '
        'chkDai6shu2
        '
        Me.chkDai6shu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai6shu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai6shu2.Location = New System.Drawing.Point(416, 300)
        Me.chkDai6shu2.Name = "chkDai6shu2"
        Me.chkDai6shu2.Size = New System.Drawing.Size(110, 20)
        Me.chkDai6shu2.TabIndex = 29
        Me.chkDai6shu2.Text = "第6種"
        '
        'txtKazeiUriage2
        '
        Me.txtKazeiUriage2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiUriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiUriage2.Location = New System.Drawing.Point(414, 324)
        Me.txtKazeiUriage2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriage2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriage2.Name = "txtKazeiUriage2"
        Me.txtKazeiUriage2.Size = New System.Drawing.Size(160, 24)
        Me.txtKazeiUriage2.TabIndex = 30
        Me.txtKazeiUriage2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriage2.Value = Nothing
        '
        'JalnorexLabel35
        '
        appearance45.TextHAlignAsString = "Center"
        appearance45.TextVAlignAsString = "Middle"
        Me.JalnorexLabel35.Appearance = appearance45
        Me.JalnorexLabel35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel35.Location = New System.Drawing.Point(576, 324)
        Me.JalnorexLabel35.Name = "JalnorexLabel35"
        Me.JalnorexLabel35.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel35.TabIndex = 246
        Me.JalnorexLabel35.Text = "円"
        '
        'txtKamikiKazeiUriage2
        '
        Me.txtKamikiKazeiUriage2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKazeiUriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKazeiUriage2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKazeiUriage2.Location = New System.Drawing.Point(414, 350)
        Me.txtKamikiKazeiUriage2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamikiKazeiUriage2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamikiKazeiUriage2.Name = "txtKamikiKazeiUriage2"
        Me.txtKamikiKazeiUriage2.Size = New System.Drawing.Size(160, 24)
        Me.txtKamikiKazeiUriage2.TabIndex = 31
        Me.txtKamikiKazeiUriage2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamikiKazeiUriage2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKamikiKazeiUriage2.Value = Nothing
        '
        'JalnorexLabel36
        '
        appearance46.TextHAlignAsString = "Center"
        appearance46.TextVAlignAsString = "Middle"
        Me.JalnorexLabel36.Appearance = appearance46
        Me.JalnorexLabel36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel36.Location = New System.Drawing.Point(576, 350)
        Me.JalnorexLabel36.Name = "JalnorexLabel36"
        Me.JalnorexLabel36.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel36.TabIndex = 247
        Me.JalnorexLabel36.Text = "円"
        '
        'txtKamikiKyuyoShiharaiGaku2
        '
        Me.txtKamikiKyuyoShiharaiGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKyuyoShiharaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKyuyoShiharaiGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKyuyoShiharaiGaku2.Location = New System.Drawing.Point(414, 376)
        Me.txtKamikiKyuyoShiharaiGaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamikiKyuyoShiharaiGaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamikiKyuyoShiharaiGaku2.Name = "txtKamikiKyuyoShiharaiGaku2"
        Me.txtKamikiKyuyoShiharaiGaku2.Size = New System.Drawing.Size(160, 24)
        Me.txtKamikiKyuyoShiharaiGaku2.TabIndex = 32
        Me.txtKamikiKyuyoShiharaiGaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamikiKyuyoShiharaiGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKamikiKyuyoShiharaiGaku2.Value = Nothing
        '
        'JalnorexLabel37
        '
        appearance47.TextHAlignAsString = "Center"
        appearance47.TextVAlignAsString = "Middle"
        Me.JalnorexLabel37.Appearance = appearance47
        Me.JalnorexLabel37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel37.Location = New System.Drawing.Point(576, 376)
        Me.JalnorexLabel37.Name = "JalnorexLabel37"
        Me.JalnorexLabel37.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel37.TabIndex = 248
        Me.JalnorexLabel37.Text = "円"
        '
        'txtKariukeShz2
        '
        Me.txtKariukeShz2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKariukeShz2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariukeShz2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKariukeShz2.Location = New System.Drawing.Point(414, 402)
        Me.txtKariukeShz2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKariukeShz2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKariukeShz2.Name = "txtKariukeShz2"
        Me.txtKariukeShz2.Size = New System.Drawing.Size(160, 24)
        Me.txtKariukeShz2.TabIndex = 33
        Me.txtKariukeShz2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKariukeShz2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariukeShz2.Value = Nothing
        '
        'JalnorexLabel38
        '
        appearance48.TextHAlignAsString = "Center"
        appearance48.TextVAlignAsString = "Middle"
        Me.JalnorexLabel38.Appearance = appearance48
        Me.JalnorexLabel38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel38.Location = New System.Drawing.Point(576, 402)
        Me.JalnorexLabel38.Name = "JalnorexLabel38"
        Me.JalnorexLabel38.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel38.TabIndex = 249
        Me.JalnorexLabel38.Text = "円"
        '
        'txtKazeiShire2
        '
        Me.txtKazeiShire2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiShire2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShire2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiShire2.Location = New System.Drawing.Point(414, 428)
        Me.txtKazeiShire2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShire2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShire2.Name = "txtKazeiShire2"
        Me.txtKazeiShire2.Size = New System.Drawing.Size(160, 24)
        Me.txtKazeiShire2.TabIndex = 34
        Me.txtKazeiShire2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiShire2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShire2.Value = Nothing
        '
        'JalnorexLabel39
        '
        appearance49.TextHAlignAsString = "Center"
        appearance49.TextVAlignAsString = "Middle"
        Me.JalnorexLabel39.Appearance = appearance49
        Me.JalnorexLabel39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel39.Location = New System.Drawing.Point(576, 428)
        Me.JalnorexLabel39.Name = "JalnorexLabel39"
        Me.JalnorexLabel39.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel39.TabIndex = 250
        Me.JalnorexLabel39.Text = "円"
        '
        'txtSetsubiToshi2
        '
        Me.txtSetsubiToshi2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtSetsubiToshi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSetsubiToshi2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtSetsubiToshi2.Location = New System.Drawing.Point(414, 454)
        Me.txtSetsubiToshi2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSetsubiToshi2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSetsubiToshi2.Name = "txtSetsubiToshi2"
        Me.txtSetsubiToshi2.Size = New System.Drawing.Size(160, 24)
        Me.txtSetsubiToshi2.TabIndex = 35
        Me.txtSetsubiToshi2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSetsubiToshi2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSetsubiToshi2.Value = Nothing
        '
        'JalnorexLabel40
        '
        appearance50.TextHAlignAsString = "Center"
        appearance50.TextVAlignAsString = "Middle"
        Me.JalnorexLabel40.Appearance = appearance50
        Me.JalnorexLabel40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel40.Location = New System.Drawing.Point(576, 454)
        Me.JalnorexLabel40.Name = "JalnorexLabel40"
        Me.JalnorexLabel40.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel40.TabIndex = 251
        Me.JalnorexLabel40.Text = "円"
        '
        'txtKaribaraiShz2
        '
        Me.txtKaribaraiShz2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaribaraiShz2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaribaraiShz2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaribaraiShz2.Location = New System.Drawing.Point(414, 480)
        Me.txtKaribaraiShz2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaribaraiShz2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaribaraiShz2.Name = "txtKaribaraiShz2"
        Me.txtKaribaraiShz2.Size = New System.Drawing.Size(160, 24)
        Me.txtKaribaraiShz2.TabIndex = 36
        Me.txtKaribaraiShz2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaribaraiShz2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaribaraiShz2.Value = Nothing
        '
        'JalnorexLabel42
        '
        appearance51.TextHAlignAsString = "Center"
        appearance51.TextVAlignAsString = "Middle"
        Me.JalnorexLabel42.Appearance = appearance51
        Me.JalnorexLabel42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel42.Location = New System.Drawing.Point(576, 480)
        Me.JalnorexLabel42.Name = "JalnorexLabel42"
        Me.JalnorexLabel42.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel42.TabIndex = 252
        Me.JalnorexLabel42.Text = "円"
        '
        'txtZeigakuHonsoku2
        '
        Me.txtZeigakuHonsoku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuHonsoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuHonsoku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuHonsoku2.Location = New System.Drawing.Point(414, 506)
        Me.txtZeigakuHonsoku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtZeigakuHonsoku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtZeigakuHonsoku2.Name = "txtZeigakuHonsoku2"
        Me.txtZeigakuHonsoku2.Size = New System.Drawing.Size(160, 24)
        Me.txtZeigakuHonsoku2.TabIndex = 37
        Me.txtZeigakuHonsoku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZeigakuHonsoku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigakuHonsoku2.Value = Nothing
        '
        'JalnorexLabel43
        '
        appearance52.TextHAlignAsString = "Center"
        appearance52.TextVAlignAsString = "Middle"
        Me.JalnorexLabel43.Appearance = appearance52
        Me.JalnorexLabel43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel43.Location = New System.Drawing.Point(576, 506)
        Me.JalnorexLabel43.Name = "JalnorexLabel43"
        Me.JalnorexLabel43.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel43.TabIndex = 253
        Me.JalnorexLabel43.Text = "円"
        '
        'txtZeigakuKani2
        '
        Me.txtZeigakuKani2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuKani2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuKani2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuKani2.Location = New System.Drawing.Point(414, 532)
        Me.txtZeigakuKani2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtZeigakuKani2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtZeigakuKani2.Name = "txtZeigakuKani2"
        Me.txtZeigakuKani2.Size = New System.Drawing.Size(160, 24)
        Me.txtZeigakuKani2.TabIndex = 38
        Me.txtZeigakuKani2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZeigakuKani2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigakuKani2.Value = Nothing
        '
        'JalnorexLabel44
        '
        appearance53.TextHAlignAsString = "Center"
        appearance53.TextVAlignAsString = "Middle"
        Me.JalnorexLabel44.Appearance = appearance53
        Me.JalnorexLabel44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel44.Location = New System.Drawing.Point(576, 532)
        Me.JalnorexLabel44.Name = "JalnorexLabel44"
        Me.JalnorexLabel44.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel44.TabIndex = 254
        Me.JalnorexLabel44.Text = "円"
        '
        'txtTokkiJiko2
        '
        Me.txtTokkiJiko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokkiJiko2.Location = New System.Drawing.Point(414, 558)
        Me.txtTokkiJiko2.Name = "txtTokkiJiko2"
        Me.txtTokkiJiko2.Size = New System.Drawing.Size(186, 62)
        Me.txtTokkiJiko2.TabIndex = 39
        '
        'txtKi3
        '
        Me.txtKi3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0", "", "", "-", "", "", "")
        Me.txtKi3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKi3.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.txtKi3.Location = New System.Drawing.Point(604, 50)
        Me.txtKi3.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtKi3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKi3.Name = "txtKi3"
        Me.txtKi3.Size = New System.Drawing.Size(100, 24)
        Me.txtKi3.TabIndex = 40
        Me.txtKi3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKi3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKi3.Value = Nothing
        '
        'JalnorexLabel45
        '
        appearance54.TextHAlignAsString = "Center"
        appearance54.TextVAlignAsString = "Middle"
        Me.JalnorexLabel45.Appearance = appearance54
        Me.JalnorexLabel45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel45.Location = New System.Drawing.Point(706, 50)
        Me.JalnorexLabel45.Name = "JalnorexLabel45"
        Me.JalnorexLabel45.Size = New System.Drawing.Size(40, 24)
        Me.JalnorexLabel45.TabIndex = 255
        Me.JalnorexLabel45.Text = "期"
        '
        'txtJi3
        '
        Me.txtJi3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJi3.Location = New System.Drawing.Point(604, 76)
        Me.txtJi3.Name = "txtJi3"
        Me.txtJi3.Size = New System.Drawing.Size(184, 24)
        Me.txtJi3.TabIndex = 41
        '
        'txtItaru3
        '
        Me.txtItaru3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtItaru3.Location = New System.Drawing.Point(604, 102)
        Me.txtItaru3.Name = "txtItaru3"
        Me.txtItaru3.Size = New System.Drawing.Size(184, 24)
        Me.txtItaru3.TabIndex = 42
        '
        'JalnorexPanel4
        '
        Me.JalnorexPanel4.Controls.Add(Me.optHonsoku3)
        Me.JalnorexPanel4.Controls.Add(Me.optKani3)
        Me.JalnorexPanel4.Controls.Add(Me.optMenzei3)
        Me.JalnorexPanel4.Location = New System.Drawing.Point(604, 128)
        Me.JalnorexPanel4.Name = "JalnorexPanel4"
        Me.JalnorexPanel4.Size = New System.Drawing.Size(186, 70)
        Me.JalnorexPanel4.TabIndex = 43
        '
        'optHonsoku3
        '
        Me.optHonsoku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHonsoku3.Location = New System.Drawing.Point(2, 0)
        Me.optHonsoku3.Name = "optHonsoku3"
        Me.optHonsoku3.Size = New System.Drawing.Size(110, 22)
        Me.optHonsoku3.TabIndex = 0
        Me.optHonsoku3.TabStop = True
        Me.optHonsoku3.Text = "本則課税"
        '
        'optKani3
        '
        Me.optKani3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKani3.Location = New System.Drawing.Point(2, 23)
        Me.optKani3.Name = "optKani3"
        Me.optKani3.Size = New System.Drawing.Size(110, 22)
        Me.optKani3.TabIndex = 1
        Me.optKani3.TabStop = True
        Me.optKani3.Text = "簡易課税"
        '
        'optMenzei3
        '
        Me.optMenzei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMenzei3.Location = New System.Drawing.Point(2, 46)
        Me.optMenzei3.Name = "optMenzei3"
        Me.optMenzei3.Size = New System.Drawing.Size(110, 22)
        Me.optMenzei3.TabIndex = 2
        Me.optMenzei3.TabStop = True
        Me.optMenzei3.Text = "免税事業者"
        '
        'chkDai1shu3
        '
        Me.chkDai1shu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai1shu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai1shu3.Location = New System.Drawing.Point(606, 200)
        Me.chkDai1shu3.Name = "chkDai1shu3"
        Me.chkDai1shu3.Size = New System.Drawing.Size(110, 20)
        Me.chkDai1shu3.TabIndex = 44
        Me.chkDai1shu3.Text = "第1種"
        '
        'chkDai2shu3
        '
        Me.chkDai2shu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai2shu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai2shu3.Location = New System.Drawing.Point(606, 220)
        Me.chkDai2shu3.Name = "chkDai2shu3"
        Me.chkDai2shu3.Size = New System.Drawing.Size(110, 20)
        Me.chkDai2shu3.TabIndex = 45
        Me.chkDai2shu3.Text = "第2種"
        '
        'chkDai3shu3
        '
        Me.chkDai3shu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai3shu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai3shu3.Location = New System.Drawing.Point(606, 240)
        Me.chkDai3shu3.Name = "chkDai3shu3"
        Me.chkDai3shu3.Size = New System.Drawing.Size(110, 20)
        Me.chkDai3shu3.TabIndex = 46
        Me.chkDai3shu3.Text = "第3種"
        '
        'chkDai4shu3
        '
        Me.chkDai4shu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai4shu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai4shu3.Location = New System.Drawing.Point(606, 260)
        Me.chkDai4shu3.Name = "chkDai4shu3"
        Me.chkDai4shu3.Size = New System.Drawing.Size(110, 20)
        Me.chkDai4shu3.TabIndex = 47
        Me.chkDai4shu3.Text = "第4種"
        '
        'chkDai5shu3
        '
        Me.chkDai5shu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai5shu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai5shu3.Location = New System.Drawing.Point(606, 280)
        Me.chkDai5shu3.Name = "chkDai5shu3"
        Me.chkDai5shu3.Size = New System.Drawing.Size(110, 20)
        Me.chkDai5shu3.TabIndex = 48
        Me.chkDai5shu3.Text = "第5種"
        '
        'chkDai6shu3
        '
        Me.chkDai6shu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai6shu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai6shu3.Location = New System.Drawing.Point(606, 300)
        Me.chkDai6shu3.Name = "chkDai6shu3"
        Me.chkDai6shu3.Size = New System.Drawing.Size(110, 20)
        Me.chkDai6shu3.TabIndex = 49
        Me.chkDai6shu3.Text = "第6種"
        '
        'txtKazeiUriage3
        '
        Me.txtKazeiUriage3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiUriage3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiUriage3.Location = New System.Drawing.Point(604, 324)
        Me.txtKazeiUriage3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriage3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriage3.Name = "txtKazeiUriage3"
        Me.txtKazeiUriage3.Size = New System.Drawing.Size(160, 24)
        Me.txtKazeiUriage3.TabIndex = 50
        Me.txtKazeiUriage3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriage3.Value = Nothing
        '
        'JalnorexLabel46
        '
        appearance55.TextHAlignAsString = "Center"
        appearance55.TextVAlignAsString = "Middle"
        Me.JalnorexLabel46.Appearance = appearance55
        Me.JalnorexLabel46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel46.Location = New System.Drawing.Point(766, 324)
        Me.JalnorexLabel46.Name = "JalnorexLabel46"
        Me.JalnorexLabel46.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel46.TabIndex = 256
        Me.JalnorexLabel46.Text = "円"
        '
        'txtKamikiKazeiUriage3
        '
        Me.txtKamikiKazeiUriage3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKazeiUriage3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKazeiUriage3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKazeiUriage3.Location = New System.Drawing.Point(604, 350)
        Me.txtKamikiKazeiUriage3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamikiKazeiUriage3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamikiKazeiUriage3.Name = "txtKamikiKazeiUriage3"
        Me.txtKamikiKazeiUriage3.Size = New System.Drawing.Size(160, 24)
        Me.txtKamikiKazeiUriage3.TabIndex = 51
        Me.txtKamikiKazeiUriage3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamikiKazeiUriage3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKamikiKazeiUriage3.Value = Nothing
        '
        'JalnorexLabel47
        '
        appearance56.TextHAlignAsString = "Center"
        appearance56.TextVAlignAsString = "Middle"
        Me.JalnorexLabel47.Appearance = appearance56
        Me.JalnorexLabel47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel47.Location = New System.Drawing.Point(766, 350)
        Me.JalnorexLabel47.Name = "JalnorexLabel47"
        Me.JalnorexLabel47.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel47.TabIndex = 257
        Me.JalnorexLabel47.Text = "円"
        '
        'txtKamikiKyuyoShiharaiGaku3
        '
        Me.txtKamikiKyuyoShiharaiGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKyuyoShiharaiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKyuyoShiharaiGaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKyuyoShiharaiGaku3.Location = New System.Drawing.Point(604, 376)
        Me.txtKamikiKyuyoShiharaiGaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamikiKyuyoShiharaiGaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamikiKyuyoShiharaiGaku3.Name = "txtKamikiKyuyoShiharaiGaku3"
        Me.txtKamikiKyuyoShiharaiGaku3.Size = New System.Drawing.Size(160, 24)
        Me.txtKamikiKyuyoShiharaiGaku3.TabIndex = 52
        Me.txtKamikiKyuyoShiharaiGaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamikiKyuyoShiharaiGaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKamikiKyuyoShiharaiGaku3.Value = Nothing
        '
        'JalnorexLabel48
        '
        appearance57.TextHAlignAsString = "Center"
        appearance57.TextVAlignAsString = "Middle"
        Me.JalnorexLabel48.Appearance = appearance57
        Me.JalnorexLabel48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel48.Location = New System.Drawing.Point(766, 376)
        Me.JalnorexLabel48.Name = "JalnorexLabel48"
        Me.JalnorexLabel48.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel48.TabIndex = 258
        Me.JalnorexLabel48.Text = "円"
        '
        'txtKariukeShz3
        '
        Me.txtKariukeShz3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKariukeShz3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariukeShz3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKariukeShz3.Location = New System.Drawing.Point(604, 402)
        Me.txtKariukeShz3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKariukeShz3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKariukeShz3.Name = "txtKariukeShz3"
        Me.txtKariukeShz3.Size = New System.Drawing.Size(160, 24)
        Me.txtKariukeShz3.TabIndex = 53
        Me.txtKariukeShz3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKariukeShz3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariukeShz3.Value = Nothing
        '
        'JalnorexLabel49
        '
        appearance58.TextHAlignAsString = "Center"
        appearance58.TextVAlignAsString = "Middle"
        Me.JalnorexLabel49.Appearance = appearance58
        Me.JalnorexLabel49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel49.Location = New System.Drawing.Point(766, 402)
        Me.JalnorexLabel49.Name = "JalnorexLabel49"
        Me.JalnorexLabel49.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel49.TabIndex = 259
        Me.JalnorexLabel49.Text = "円"
        '
        'txtKazeiShire3
        '
        Me.txtKazeiShire3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiShire3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShire3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiShire3.Location = New System.Drawing.Point(604, 428)
        Me.txtKazeiShire3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShire3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShire3.Name = "txtKazeiShire3"
        Me.txtKazeiShire3.Size = New System.Drawing.Size(160, 24)
        Me.txtKazeiShire3.TabIndex = 54
        Me.txtKazeiShire3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiShire3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShire3.Value = Nothing
        '
        'JalnorexLabel50
        '
        appearance59.TextHAlignAsString = "Center"
        appearance59.TextVAlignAsString = "Middle"
        Me.JalnorexLabel50.Appearance = appearance59
        Me.JalnorexLabel50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel50.Location = New System.Drawing.Point(766, 428)
        Me.JalnorexLabel50.Name = "JalnorexLabel50"
        Me.JalnorexLabel50.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel50.TabIndex = 260
        Me.JalnorexLabel50.Text = "円"
        '
        'txtSetsubiToshi3
        '
        Me.txtSetsubiToshi3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtSetsubiToshi3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSetsubiToshi3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtSetsubiToshi3.Location = New System.Drawing.Point(604, 454)
        Me.txtSetsubiToshi3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSetsubiToshi3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSetsubiToshi3.Name = "txtSetsubiToshi3"
        Me.txtSetsubiToshi3.Size = New System.Drawing.Size(160, 24)
        Me.txtSetsubiToshi3.TabIndex = 55
        Me.txtSetsubiToshi3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSetsubiToshi3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSetsubiToshi3.Value = Nothing
        '
        'JalnorexLabel51
        '
        appearance60.TextHAlignAsString = "Center"
        appearance60.TextVAlignAsString = "Middle"
        Me.JalnorexLabel51.Appearance = appearance60
        Me.JalnorexLabel51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel51.Location = New System.Drawing.Point(766, 454)
        Me.JalnorexLabel51.Name = "JalnorexLabel51"
        Me.JalnorexLabel51.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel51.TabIndex = 261
        Me.JalnorexLabel51.Text = "円"
        '
        'txtKaribaraiShz3
        '
        Me.txtKaribaraiShz3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaribaraiShz3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaribaraiShz3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaribaraiShz3.Location = New System.Drawing.Point(604, 480)
        Me.txtKaribaraiShz3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaribaraiShz3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaribaraiShz3.Name = "txtKaribaraiShz3"
        Me.txtKaribaraiShz3.Size = New System.Drawing.Size(160, 24)
        Me.txtKaribaraiShz3.TabIndex = 56
        Me.txtKaribaraiShz3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaribaraiShz3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaribaraiShz3.Value = Nothing
        '
        'JalnorexLabel52
        '
        appearance61.TextHAlignAsString = "Center"
        appearance61.TextVAlignAsString = "Middle"
        Me.JalnorexLabel52.Appearance = appearance61
        Me.JalnorexLabel52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel52.Location = New System.Drawing.Point(766, 480)
        Me.JalnorexLabel52.Name = "JalnorexLabel52"
        Me.JalnorexLabel52.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel52.TabIndex = 262
        Me.JalnorexLabel52.Text = "円"
        '
        'txtZeigakuHonsoku3
        '
        Me.txtZeigakuHonsoku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuHonsoku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuHonsoku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuHonsoku3.Location = New System.Drawing.Point(604, 506)
        Me.txtZeigakuHonsoku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtZeigakuHonsoku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtZeigakuHonsoku3.Name = "txtZeigakuHonsoku3"
        Me.txtZeigakuHonsoku3.Size = New System.Drawing.Size(160, 24)
        Me.txtZeigakuHonsoku3.TabIndex = 57
        Me.txtZeigakuHonsoku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZeigakuHonsoku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigakuHonsoku3.Value = Nothing
        '
        'JalnorexLabel53
        '
        appearance62.TextHAlignAsString = "Center"
        appearance62.TextVAlignAsString = "Middle"
        Me.JalnorexLabel53.Appearance = appearance62
        Me.JalnorexLabel53.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel53.Location = New System.Drawing.Point(766, 506)
        Me.JalnorexLabel53.Name = "JalnorexLabel53"
        Me.JalnorexLabel53.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel53.TabIndex = 263
        Me.JalnorexLabel53.Text = "円"
        '
        'txtZeigakuKani3
        '
        Me.txtZeigakuKani3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuKani3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuKani3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuKani3.Location = New System.Drawing.Point(604, 532)
        Me.txtZeigakuKani3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtZeigakuKani3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtZeigakuKani3.Name = "txtZeigakuKani3"
        Me.txtZeigakuKani3.Size = New System.Drawing.Size(160, 24)
        Me.txtZeigakuKani3.TabIndex = 58
        Me.txtZeigakuKani3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZeigakuKani3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigakuKani3.Value = Nothing
        '
        'JalnorexLabel54
        '
        appearance63.TextHAlignAsString = "Center"
        appearance63.TextVAlignAsString = "Middle"
        Me.JalnorexLabel54.Appearance = appearance63
        Me.JalnorexLabel54.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel54.Location = New System.Drawing.Point(766, 532)
        Me.JalnorexLabel54.Name = "JalnorexLabel54"
        Me.JalnorexLabel54.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel54.TabIndex = 264
        Me.JalnorexLabel54.Text = "円"
        '
        'txtTokkiJiko3
        '
        Me.txtTokkiJiko3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokkiJiko3.Location = New System.Drawing.Point(604, 558)
        Me.txtTokkiJiko3.Name = "txtTokkiJiko3"
        Me.txtTokkiJiko3.Size = New System.Drawing.Size(186, 62)
        Me.txtTokkiJiko3.TabIndex = 59
        '
        'txtKi4
        '
        Me.txtKi4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0", "", "", "-", "", "", "")
        Me.txtKi4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKi4.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.txtKi4.Location = New System.Drawing.Point(794, 50)
        Me.txtKi4.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtKi4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKi4.Name = "txtKi4"
        Me.txtKi4.Size = New System.Drawing.Size(100, 24)
        Me.txtKi4.TabIndex = 60
        Me.txtKi4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKi4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKi4.Value = Nothing
        '
        'JalnorexLabel55
        '
        appearance64.TextHAlignAsString = "Center"
        appearance64.TextVAlignAsString = "Middle"
        Me.JalnorexLabel55.Appearance = appearance64
        Me.JalnorexLabel55.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel55.Location = New System.Drawing.Point(896, 50)
        Me.JalnorexLabel55.Name = "JalnorexLabel55"
        Me.JalnorexLabel55.Size = New System.Drawing.Size(40, 24)
        Me.JalnorexLabel55.TabIndex = 265
        Me.JalnorexLabel55.Text = "期"
        '
        'txtJi4
        '
        Me.txtJi4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJi4.Location = New System.Drawing.Point(794, 76)
        Me.txtJi4.Name = "txtJi4"
        Me.txtJi4.Size = New System.Drawing.Size(184, 24)
        Me.txtJi4.TabIndex = 61
        '
        'txtItaru4
        '
        Me.txtItaru4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtItaru4.Location = New System.Drawing.Point(794, 102)
        Me.txtItaru4.Name = "txtItaru4"
        Me.txtItaru4.Size = New System.Drawing.Size(184, 24)
        Me.txtItaru4.TabIndex = 62
        '
        'JalnorexPanel5
        '
        Me.JalnorexPanel5.Controls.Add(Me.optHonsoku4)
        Me.JalnorexPanel5.Controls.Add(Me.optKani4)
        Me.JalnorexPanel5.Controls.Add(Me.optMenzei4)
        Me.JalnorexPanel5.Location = New System.Drawing.Point(794, 128)
        Me.JalnorexPanel5.Name = "JalnorexPanel5"
        Me.JalnorexPanel5.Size = New System.Drawing.Size(186, 70)
        Me.JalnorexPanel5.TabIndex = 63
        '
        'optHonsoku4
        '
        Me.optHonsoku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHonsoku4.Location = New System.Drawing.Point(2, 0)
        Me.optHonsoku4.Name = "optHonsoku4"
        Me.optHonsoku4.Size = New System.Drawing.Size(110, 22)
        Me.optHonsoku4.TabIndex = 0
        Me.optHonsoku4.TabStop = True
        Me.optHonsoku4.Text = "本則課税"
        '
        'optKani4
        '
        Me.optKani4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKani4.Location = New System.Drawing.Point(2, 23)
        Me.optKani4.Name = "optKani4"
        Me.optKani4.Size = New System.Drawing.Size(110, 22)
        Me.optKani4.TabIndex = 1
        Me.optKani4.TabStop = True
        Me.optKani4.Text = "簡易課税"
        '
        'optMenzei4
        '
        Me.optMenzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMenzei4.Location = New System.Drawing.Point(2, 46)
        Me.optMenzei4.Name = "optMenzei4"
        Me.optMenzei4.Size = New System.Drawing.Size(110, 22)
        Me.optMenzei4.TabIndex = 2
        Me.optMenzei4.TabStop = True
        Me.optMenzei4.Text = "免税事業者"
        '
        'chkDai1shu4
        '
        Me.chkDai1shu4.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai1shu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai1shu4.Location = New System.Drawing.Point(796, 200)
        Me.chkDai1shu4.Name = "chkDai1shu4"
        Me.chkDai1shu4.Size = New System.Drawing.Size(110, 20)
        Me.chkDai1shu4.TabIndex = 64
        Me.chkDai1shu4.Text = "第1種"
        '
        'chkDai2shu4
        '
        Me.chkDai2shu4.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai2shu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai2shu4.Location = New System.Drawing.Point(796, 220)
        Me.chkDai2shu4.Name = "chkDai2shu4"
        Me.chkDai2shu4.Size = New System.Drawing.Size(110, 20)
        Me.chkDai2shu4.TabIndex = 65
        Me.chkDai2shu4.Text = "第2種"
        '
        'chkDai3shu4
        '
        Me.chkDai3shu4.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai3shu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai3shu4.Location = New System.Drawing.Point(796, 240)
        Me.chkDai3shu4.Name = "chkDai3shu4"
        Me.chkDai3shu4.Size = New System.Drawing.Size(110, 20)
        Me.chkDai3shu4.TabIndex = 66
        Me.chkDai3shu4.Text = "第3種"
        '
        'chkDai4shu4
        '
        Me.chkDai4shu4.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai4shu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai4shu4.Location = New System.Drawing.Point(796, 260)
        Me.chkDai4shu4.Name = "chkDai4shu4"
        Me.chkDai4shu4.Size = New System.Drawing.Size(110, 20)
        Me.chkDai4shu4.TabIndex = 67
        Me.chkDai4shu4.Text = "第4種"
        '
        'chkDai5shu4
        '
        Me.chkDai5shu4.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai5shu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai5shu4.Location = New System.Drawing.Point(796, 280)
        Me.chkDai5shu4.Name = "chkDai5shu4"
        Me.chkDai5shu4.Size = New System.Drawing.Size(110, 20)
        Me.chkDai5shu4.TabIndex = 68
        Me.chkDai5shu4.Text = "第5種"
        '
        'chkDai6shu4
        '
        Me.chkDai6shu4.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkDai6shu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkDai6shu4.Location = New System.Drawing.Point(796, 300)
        Me.chkDai6shu4.Name = "chkDai6shu4"
        Me.chkDai6shu4.Size = New System.Drawing.Size(110, 20)
        Me.chkDai6shu4.TabIndex = 69
        Me.chkDai6shu4.Text = "第6種"
        '
        'txtKazeiUriage4
        '
        Me.txtKazeiUriage4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiUriage4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiUriage4.Location = New System.Drawing.Point(794, 324)
        Me.txtKazeiUriage4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriage4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriage4.Name = "txtKazeiUriage4"
        Me.txtKazeiUriage4.Size = New System.Drawing.Size(160, 24)
        Me.txtKazeiUriage4.TabIndex = 70
        Me.txtKazeiUriage4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriage4.Value = Nothing
        '
        'JalnorexLabel56
        '
        appearance65.TextHAlignAsString = "Center"
        appearance65.TextVAlignAsString = "Middle"
        Me.JalnorexLabel56.Appearance = appearance65
        Me.JalnorexLabel56.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel56.Location = New System.Drawing.Point(956, 324)
        Me.JalnorexLabel56.Name = "JalnorexLabel56"
        Me.JalnorexLabel56.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel56.TabIndex = 266
        Me.JalnorexLabel56.Text = "円"
        '
        'txtKamikiKazeiUriage4
        '
        Me.txtKamikiKazeiUriage4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKazeiUriage4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKazeiUriage4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKazeiUriage4.Location = New System.Drawing.Point(794, 350)
        Me.txtKamikiKazeiUriage4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamikiKazeiUriage4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamikiKazeiUriage4.Name = "txtKamikiKazeiUriage4"
        Me.txtKamikiKazeiUriage4.Size = New System.Drawing.Size(160, 24)
        Me.txtKamikiKazeiUriage4.TabIndex = 71
        Me.txtKamikiKazeiUriage4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamikiKazeiUriage4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKamikiKazeiUriage4.Value = Nothing
        '
        'JalnorexLabel57
        '
        appearance66.TextHAlignAsString = "Center"
        appearance66.TextVAlignAsString = "Middle"
        Me.JalnorexLabel57.Appearance = appearance66
        Me.JalnorexLabel57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel57.Location = New System.Drawing.Point(956, 350)
        Me.JalnorexLabel57.Name = "JalnorexLabel57"
        Me.JalnorexLabel57.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel57.TabIndex = 267
        Me.JalnorexLabel57.Text = "円"
        '
        'txtKamikiKyuyoShiharaiGaku4
        '
        Me.txtKamikiKyuyoShiharaiGaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKyuyoShiharaiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamikiKyuyoShiharaiGaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKamikiKyuyoShiharaiGaku4.Location = New System.Drawing.Point(794, 376)
        Me.txtKamikiKyuyoShiharaiGaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamikiKyuyoShiharaiGaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamikiKyuyoShiharaiGaku4.Name = "txtKamikiKyuyoShiharaiGaku4"
        Me.txtKamikiKyuyoShiharaiGaku4.Size = New System.Drawing.Size(160, 24)
        Me.txtKamikiKyuyoShiharaiGaku4.TabIndex = 72
        Me.txtKamikiKyuyoShiharaiGaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamikiKyuyoShiharaiGaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKamikiKyuyoShiharaiGaku4.Value = Nothing
        '
        'JalnorexLabel58
        '
        appearance67.TextHAlignAsString = "Center"
        appearance67.TextVAlignAsString = "Middle"
        Me.JalnorexLabel58.Appearance = appearance67
        Me.JalnorexLabel58.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel58.Location = New System.Drawing.Point(956, 376)
        Me.JalnorexLabel58.Name = "JalnorexLabel58"
        Me.JalnorexLabel58.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel58.TabIndex = 268
        Me.JalnorexLabel58.Text = "円"
        '
        'txtKariukeShz4
        '
        Me.txtKariukeShz4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKariukeShz4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariukeShz4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKariukeShz4.Location = New System.Drawing.Point(794, 402)
        Me.txtKariukeShz4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKariukeShz4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKariukeShz4.Name = "txtKariukeShz4"
        Me.txtKariukeShz4.Size = New System.Drawing.Size(160, 24)
        Me.txtKariukeShz4.TabIndex = 73
        Me.txtKariukeShz4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKariukeShz4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariukeShz4.Value = Nothing
        '
        'JalnorexLabel59
        '
        appearance68.TextHAlignAsString = "Center"
        appearance68.TextVAlignAsString = "Middle"
        Me.JalnorexLabel59.Appearance = appearance68
        Me.JalnorexLabel59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel59.Location = New System.Drawing.Point(956, 402)
        Me.JalnorexLabel59.Name = "JalnorexLabel59"
        Me.JalnorexLabel59.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel59.TabIndex = 269
        Me.JalnorexLabel59.Text = "円"
        '
        'txtKazeiShire4
        '
        Me.txtKazeiShire4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiShire4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShire4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiShire4.Location = New System.Drawing.Point(794, 428)
        Me.txtKazeiShire4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShire4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShire4.Name = "txtKazeiShire4"
        Me.txtKazeiShire4.Size = New System.Drawing.Size(160, 24)
        Me.txtKazeiShire4.TabIndex = 74
        Me.txtKazeiShire4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiShire4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShire4.Value = Nothing
        '
        'JalnorexLabel60
        '
        appearance69.TextHAlignAsString = "Center"
        appearance69.TextVAlignAsString = "Middle"
        Me.JalnorexLabel60.Appearance = appearance69
        Me.JalnorexLabel60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel60.Location = New System.Drawing.Point(956, 428)
        Me.JalnorexLabel60.Name = "JalnorexLabel60"
        Me.JalnorexLabel60.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel60.TabIndex = 270
        Me.JalnorexLabel60.Text = "円"
        '
        'txtSetsubiToshi4
        '
        Me.txtSetsubiToshi4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtSetsubiToshi4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSetsubiToshi4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtSetsubiToshi4.Location = New System.Drawing.Point(794, 454)
        Me.txtSetsubiToshi4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSetsubiToshi4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSetsubiToshi4.Name = "txtSetsubiToshi4"
        Me.txtSetsubiToshi4.Size = New System.Drawing.Size(160, 24)
        Me.txtSetsubiToshi4.TabIndex = 75
        Me.txtSetsubiToshi4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSetsubiToshi4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSetsubiToshi4.Value = Nothing
        '
        'JalnorexLabel61
        '
        appearance70.TextHAlignAsString = "Center"
        appearance70.TextVAlignAsString = "Middle"
        Me.JalnorexLabel61.Appearance = appearance70
        Me.JalnorexLabel61.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel61.Location = New System.Drawing.Point(956, 454)
        Me.JalnorexLabel61.Name = "JalnorexLabel61"
        Me.JalnorexLabel61.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel61.TabIndex = 271
        Me.JalnorexLabel61.Text = "円"
        '
        'txtKaribaraiShz4
        '
        Me.txtKaribaraiShz4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaribaraiShz4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaribaraiShz4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaribaraiShz4.Location = New System.Drawing.Point(794, 480)
        Me.txtKaribaraiShz4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaribaraiShz4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaribaraiShz4.Name = "txtKaribaraiShz4"
        Me.txtKaribaraiShz4.Size = New System.Drawing.Size(160, 24)
        Me.txtKaribaraiShz4.TabIndex = 76
        Me.txtKaribaraiShz4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaribaraiShz4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaribaraiShz4.Value = Nothing
        '
        'JalnorexLabel62
        '
        appearance71.TextHAlignAsString = "Center"
        appearance71.TextVAlignAsString = "Middle"
        Me.JalnorexLabel62.Appearance = appearance71
        Me.JalnorexLabel62.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel62.Location = New System.Drawing.Point(956, 480)
        Me.JalnorexLabel62.Name = "JalnorexLabel62"
        Me.JalnorexLabel62.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel62.TabIndex = 272
        Me.JalnorexLabel62.Text = "円"
        '
        'txtZeigakuHonsoku4
        '
        Me.txtZeigakuHonsoku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuHonsoku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuHonsoku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuHonsoku4.Location = New System.Drawing.Point(794, 506)
        Me.txtZeigakuHonsoku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtZeigakuHonsoku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtZeigakuHonsoku4.Name = "txtZeigakuHonsoku4"
        Me.txtZeigakuHonsoku4.Size = New System.Drawing.Size(160, 24)
        Me.txtZeigakuHonsoku4.TabIndex = 77
        Me.txtZeigakuHonsoku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZeigakuHonsoku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigakuHonsoku4.Value = Nothing
        '
        'JalnorexLabel63
        '
        appearance72.TextHAlignAsString = "Center"
        appearance72.TextVAlignAsString = "Middle"
        Me.JalnorexLabel63.Appearance = appearance72
        Me.JalnorexLabel63.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel63.Location = New System.Drawing.Point(956, 506)
        Me.JalnorexLabel63.Name = "JalnorexLabel63"
        Me.JalnorexLabel63.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel63.TabIndex = 273
        Me.JalnorexLabel63.Text = "円"
        '
        'txtZeigakuKani4
        '
        Me.txtZeigakuKani4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuKani4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuKani4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuKani4.Location = New System.Drawing.Point(794, 532)
        Me.txtZeigakuKani4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtZeigakuKani4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtZeigakuKani4.Name = "txtZeigakuKani4"
        Me.txtZeigakuKani4.Size = New System.Drawing.Size(160, 24)
        Me.txtZeigakuKani4.TabIndex = 78
        Me.txtZeigakuKani4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZeigakuKani4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigakuKani4.Value = Nothing
        '
        'JalnorexLabel64
        '
        appearance73.TextHAlignAsString = "Center"
        appearance73.TextVAlignAsString = "Middle"
        Me.JalnorexLabel64.Appearance = appearance73
        Me.JalnorexLabel64.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel64.Location = New System.Drawing.Point(956, 532)
        Me.JalnorexLabel64.Name = "JalnorexLabel64"
        Me.JalnorexLabel64.Size = New System.Drawing.Size(24, 24)
        Me.JalnorexLabel64.TabIndex = 274
        Me.JalnorexLabel64.Text = "円"
        '
        'txtTokkiJiko4
        '
        Me.txtTokkiJiko4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokkiJiko4.Location = New System.Drawing.Point(794, 558)
        Me.txtTokkiJiko4.Name = "txtTokkiJiko4"
        Me.txtTokkiJiko4.Size = New System.Drawing.Size(186, 62)
        Me.txtTokkiJiko4.TabIndex = 79
        '
        'JalnorexLabel65
        '
        appearance74.TextHAlignAsString = "Left"
        appearance74.TextVAlignAsString = "Middle"
        Me.JalnorexLabel65.Appearance = appearance74
        Me.JalnorexLabel65.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel65.Location = New System.Drawing.Point(2, 628)
        Me.JalnorexLabel65.Name = "JalnorexLabel65"
        Me.JalnorexLabel65.Size = New System.Drawing.Size(326, 20)
        Me.JalnorexLabel65.TabIndex = 275
        Me.JalnorexLabel65.Text = "第１種：卸売業"
        '
        'JalnorexLabel66
        '
        appearance75.TextHAlignAsString = "Left"
        appearance75.TextVAlignAsString = "Middle"
        Me.JalnorexLabel66.Appearance = appearance75
        Me.JalnorexLabel66.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel66.Location = New System.Drawing.Point(332, 628)
        Me.JalnorexLabel66.Name = "JalnorexLabel66"
        Me.JalnorexLabel66.Size = New System.Drawing.Size(326, 20)
        Me.JalnorexLabel66.TabIndex = 276
        Me.JalnorexLabel66.Text = "第２種：小売業"
        '
        'JalnorexLabel67
        '
        appearance76.TextHAlignAsString = "Left"
        appearance76.TextVAlignAsString = "Middle"
        Me.JalnorexLabel67.Appearance = appearance76
        Me.JalnorexLabel67.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel67.Location = New System.Drawing.Point(662, 628)
        Me.JalnorexLabel67.Name = "JalnorexLabel67"
        Me.JalnorexLabel67.Size = New System.Drawing.Size(326, 20)
        Me.JalnorexLabel67.TabIndex = 277
        Me.JalnorexLabel67.Text = "第３種：製造業等"
        '
        'JalnorexLabel68
        '
        appearance77.TextHAlignAsString = "Left"
        appearance77.TextVAlignAsString = "Middle"
        Me.JalnorexLabel68.Appearance = appearance77
        Me.JalnorexLabel68.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel68.Location = New System.Drawing.Point(2, 650)
        Me.JalnorexLabel68.Name = "JalnorexLabel68"
        Me.JalnorexLabel68.Size = New System.Drawing.Size(326, 20)
        Me.JalnorexLabel68.TabIndex = 278
        Me.JalnorexLabel68.Text = "第４種：その他の事業"
        '
        'JalnorexLabel69
        '
        appearance78.TextHAlignAsString = "Left"
        appearance78.TextVAlignAsString = "Middle"
        Me.JalnorexLabel69.Appearance = appearance78
        Me.JalnorexLabel69.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel69.Location = New System.Drawing.Point(332, 650)
        Me.JalnorexLabel69.Name = "JalnorexLabel69"
        Me.JalnorexLabel69.Size = New System.Drawing.Size(326, 20)
        Me.JalnorexLabel69.TabIndex = 279
        Me.JalnorexLabel69.Text = "第５種：サービス業等"
        '
        'JalnorexLabel70
        '
        appearance79.TextHAlignAsString = "Left"
        appearance79.TextVAlignAsString = "Middle"
        Me.JalnorexLabel70.Appearance = appearance79
        Me.JalnorexLabel70.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel70.Location = New System.Drawing.Point(662, 650)
        Me.JalnorexLabel70.Name = "JalnorexLabel70"
        Me.JalnorexLabel70.Size = New System.Drawing.Size(326, 20)
        Me.JalnorexLabel70.TabIndex = 280
        Me.JalnorexLabel70.Text = "第６種：不動産業"
        '
        'JalnorexLabel74
        '
        appearance80.TextHAlignAsString = "Left"
        appearance80.TextVAlignAsString = "Middle"
        Me.JalnorexLabel74.Appearance = appearance80
        Me.JalnorexLabel74.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel74.Location = New System.Drawing.Point(2, 676)
        Me.JalnorexLabel74.Name = "JalnorexLabel74"
        Me.JalnorexLabel74.Size = New System.Drawing.Size(980, 20)
        Me.JalnorexLabel74.TabIndex = 281
        Me.JalnorexLabel74.Text = "※ 前々年は当年－２、前年は当年－１、翌年は当年＋１の期数を入力します。"
        '
        'JalnorexLabel75
        '
        appearance81.TextHAlignAsString = "Left"
        appearance81.TextVAlignAsString = "Middle"
        Me.JalnorexLabel75.Appearance = appearance81
        Me.JalnorexLabel75.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel75.Location = New System.Drawing.Point(2, 698)
        Me.JalnorexLabel75.Name = "JalnorexLabel75"
        Me.JalnorexLabel75.Size = New System.Drawing.Size(980, 20)
        Me.JalnorexLabel75.TabIndex = 282
        Me.JalnorexLabel75.Text = "※ 事業年度（自）～（至）は１年未満の期間を入力します。"
        '
        'JalnorexLabel76
        '
        appearance82.TextHAlignAsString = "Left"
        appearance82.TextVAlignAsString = "Middle"
        Me.JalnorexLabel76.Appearance = appearance82
        Me.JalnorexLabel76.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel76.Location = New System.Drawing.Point(2, 720)
        Me.JalnorexLabel76.Name = "JalnorexLabel76"
        Me.JalnorexLabel76.Size = New System.Drawing.Size(980, 20)
        Me.JalnorexLabel76.TabIndex = 283
        Me.JalnorexLabel76.Text = "※ 第６種は平成２７年４月１日以後に終了する事業年度に表示します。"
        '
        'JalnorexLabel77
        '
        appearance83.TextHAlignAsString = "Left"
        appearance83.TextVAlignAsString = "Middle"
        Me.JalnorexLabel77.Appearance = appearance83
        Me.JalnorexLabel77.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel77.Location = New System.Drawing.Point(2, 742)
        Me.JalnorexLabel77.Name = "JalnorexLabel77"
        Me.JalnorexLabel77.Size = New System.Drawing.Size(980, 20)
        Me.JalnorexLabel77.TabIndex = 284
        Me.JalnorexLabel77.Text = "※ Ｆ９（ﾃﾞｰﾀ引用）で当年の情報を会計システムから引用します。"
        '
        'JalnorexLabel78
        '
        appearance84.TextHAlignAsString = "Left"
        appearance84.TextVAlignAsString = "Middle"
        Me.JalnorexLabel78.Appearance = appearance84
        Me.JalnorexLabel78.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel78.Location = New System.Drawing.Point(2, 764)
        Me.JalnorexLabel78.Name = "JalnorexLabel78"
        Me.JalnorexLabel78.Size = New System.Drawing.Size(980, 20)
        Me.JalnorexLabel78.TabIndex = 285
        Me.JalnorexLabel78.Text = "※ 画面を閉じるときに入力内容を保存します。"
        '
        'JalnorexDateTimeEditor1
        '
        Me.JalnorexDateTimeEditor1.Location = New System.Drawing.Point(224, 786)
        Me.JalnorexDateTimeEditor1.Name = "JalnorexDateTimeEditor1"
        Me.JalnorexDateTimeEditor1.Size = New System.Drawing.Size(184, 24)
        Me.JalnorexDateTimeEditor1.TabIndex = 90
        Me.JalnorexDateTimeEditor1.TabStop = False
        Me.JalnorexDateTimeEditor1.Visible = False
        '
        'lblHonnendoInfo
        '
        appearance85.TextHAlignAsString = "Left"
        appearance85.TextVAlignAsString = "Middle"
        appearance85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblHonnendoInfo.Appearance = appearance85
        Me.lblHonnendoInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblHonnendoInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHonnendoInfo.Location = New System.Drawing.Point(8, 40)
        Me.lblHonnendoInfo.Name = "lblHonnendoInfo"
        Me.lblHonnendoInfo.Size = New System.Drawing.Size(292, 22)
        Me.lblHonnendoInfo.TabIndex = 286
        Me.lblHonnendoInfo.Text = "本年度届出情報"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(308, 40)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 110)
        Me.JalnorexLine3.TabIndex = 287
        Me.JalnorexLine3.TabStop = False
        '
        'WorkBook2
        '
        Me.WorkBook2.Controls.Add(Me.shtHonnendoInfo)
        Me.WorkBook2.Location = New System.Drawing.Point(8, 64)
        Me.WorkBook2.Name = "WorkBook2"
        Me.WorkBook2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.WorkBook2.ShowTabs = False
        Me.WorkBook2.Size = New System.Drawing.Size(292, 84)
        Me.WorkBook2.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WorkBook2.TabIndex = 4
        Me.WorkBook2.TabStop = False
        '
        'shtHonnendoInfo
        '
        Me.shtHonnendoInfo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtHonnendoInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.shtHonnendoInfo.Location = New System.Drawing.Point(2, 2)
        Me.shtHonnendoInfo.MaxColumns = 4
        Me.shtHonnendoInfo.MaxRows = 2
        Me.shtHonnendoInfo.Name = "shtHonnendoInfo"
        Me.shtHonnendoInfo.ReadOnly = True
        Me.shtHonnendoInfo.RowHeadersVisible = False
        Me.shtHonnendoInfo.Size = New System.Drawing.Size(288, 80)
        Me.shtHonnendoInfo.TabIndex = 0
        Me.shtHonnendoInfo.TabStop = False
        Me.shtHonnendoInfo.ColumnHeaders(0, 0).Caption = "届出書"
        Me.shtHonnendoInfo.Columns(0).Width = 110
        Me.shtHonnendoInfo.ColumnHeaders(1, 0).Caption = "状態"
        Me.shtHonnendoInfo.Columns(1).Width = 50
        Me.shtHonnendoInfo.ColumnHeaders(2, 0).Caption = "届出日"
        Me.shtHonnendoInfo.Columns(2).Width = 64
        Me.shtHonnendoInfo.ColumnHeaders(3, 0).Caption = "適用年月日"
        Me.shtHonnendoInfo.Columns(3).Width = 64
        Me.shtHonnendoInfo(0, 0).Value = "課税事業者選択"
        Me.shtHonnendoInfo(0, 1).Value = "簡易課税制度選択"
        '
        'lblHanteiInfo
        '
        appearance86.TextHAlignAsString = "Left"
        appearance86.TextVAlignAsString = "Middle"
        appearance86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblHanteiInfo.Appearance = appearance86
        Me.lblHanteiInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblHanteiInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHanteiInfo.Location = New System.Drawing.Point(316, 40)
        Me.lblHanteiInfo.Name = "lblHanteiInfo"
        Me.lblHanteiInfo.Size = New System.Drawing.Size(300, 22)
        Me.lblHanteiInfo.TabIndex = 288
        Me.lblHanteiInfo.Text = "判定情報"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(316, 62)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(300, 1)
        Me.JalnorexLine2.TabIndex = 289
        Me.JalnorexLine2.TabStop = False
        '
        'lblHanteiTanto
        '
        appearance87.TextHAlignAsString = "Center"
        appearance87.TextVAlignAsString = "Middle"
        Me.lblHanteiTanto.Appearance = appearance87
        Me.lblHanteiTanto.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHanteiTanto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHanteiTanto.Location = New System.Drawing.Point(316, 68)
        Me.lblHanteiTanto.Name = "lblHanteiTanto"
        Me.lblHanteiTanto.Size = New System.Drawing.Size(100, 24)
        Me.lblHanteiTanto.TabIndex = 290
        Me.lblHanteiTanto.Text = "判定担当者"
        '
        'cboHanteiTanto
        '
        Me.cboHanteiTanto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHanteiTanto.Location = New System.Drawing.Point(418, 68)
        Me.cboHanteiTanto.Name = "cboHanteiTanto"
        Me.cboHanteiTanto.Size = New System.Drawing.Size(198, 24)
        Me.cboHanteiTanto.TabIndex = 1
        '
        'lblHenkoYohi
        '
        appearance88.TextHAlignAsString = "Center"
        appearance88.TextVAlignAsString = "Middle"
        Me.lblHenkoYohi.Appearance = appearance88
        Me.lblHenkoYohi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHenkoYohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHenkoYohi.Location = New System.Drawing.Point(316, 96)
        Me.lblHenkoYohi.Name = "lblHenkoYohi"
        Me.lblHenkoYohi.Size = New System.Drawing.Size(160, 24)
        Me.lblHenkoYohi.TabIndex = 291
        Me.lblHenkoYohi.Text = "課税方式変更の要否"
        '
        'JalnorexPanel6
        '
        Me.JalnorexPanel6.Controls.Add(Me.optYo)
        Me.JalnorexPanel6.Controls.Add(Me.optHi)
        Me.JalnorexPanel6.Location = New System.Drawing.Point(478, 96)
        Me.JalnorexPanel6.Name = "JalnorexPanel6"
        Me.JalnorexPanel6.Size = New System.Drawing.Size(130, 24)
        Me.JalnorexPanel6.TabIndex = 2
        '
        'optYo
        '
        Me.optYo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optYo.Location = New System.Drawing.Point(2, 0)
        Me.optYo.Name = "optYo"
        Me.optYo.Size = New System.Drawing.Size(56, 24)
        Me.optYo.TabIndex = 0
        Me.optYo.TabStop = True
        Me.optYo.Text = "要"
        '
        'optHi
        '
        Me.optHi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHi.Location = New System.Drawing.Point(62, 0)
        Me.optHi.Name = "optHi"
        Me.optHi.Size = New System.Drawing.Size(56, 24)
        Me.optHi.TabIndex = 1
        Me.optHi.TabStop = True
        Me.optHi.Text = "否"
        '
        'JalnorexLabel79
        '
        appearance89.TextHAlignAsString = "Left"
        appearance89.TextVAlignAsString = "Middle"
        Me.JalnorexLabel79.Appearance = appearance89
        Me.JalnorexLabel79.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel79.Location = New System.Drawing.Point(632, 68)
        Me.JalnorexLabel79.Name = "JalnorexLabel79"
        Me.JalnorexLabel79.Size = New System.Drawing.Size(376, 40)
        Me.JalnorexLabel79.TabIndex = 292
        Me.JalnorexLabel79.Text = "※ 判定担当者は一覧から選ぶか、全角１０文字以内で入力します。"
        '
        'JalnorexLabel80
        '
        appearance90.TextHAlignAsString = "Left"
        appearance90.TextVAlignAsString = "Middle"
        Me.JalnorexLabel80.Appearance = appearance90
        Me.JalnorexLabel80.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel80.Location = New System.Drawing.Point(632, 110)
        Me.JalnorexLabel80.Name = "JalnorexLabel80"
        Me.JalnorexLabel80.Size = New System.Drawing.Size(376, 40)
        Me.JalnorexLabel80.TabIndex = 293
        Me.JalnorexLabel80.Text = "※ 課税方式の変更が必要なときは「要」を選びます。"
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.lblKoteiGuide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 3)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(884, 69)
        Me.lblKoteiGuide.TabIndex = 0
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(0, 561)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(890, 75)
        Me.gpbKoteiGuide.TabIndex = 13
        Me.gpbKoteiGuide.TabStop = False
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAffirmation.Location = New System.Drawing.Point(907, 582)
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.Size = New System.Drawing.Size(88, 32)
        Me.btnAffirmation.TabIndex = 3
        Me.btnAffirmation.Text = "確認"
        '
        'frmShzKentouInput
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.JalnorexHeaderControl1)
        Me.Controls.Add(Me.JalnorexFunctionControl1)
        Me.Controls.Add(Me.JalnorexStatusBar1)
        Me.Controls.Add(Me.lblKentouInfo)
        Me.Controls.Add(Me.JalnorexLine1)
        Me.Controls.Add(Me.pnlKentouInfo)
        Me.Controls.Add(Me.lblHonnendoInfo)
        Me.Controls.Add(Me.JalnorexLine3)
        Me.Controls.Add(Me.WorkBook2)
        Me.Controls.Add(Me.lblHanteiInfo)
        Me.Controls.Add(Me.JalnorexLine2)
        Me.Controls.Add(Me.lblHanteiTanto)
        Me.Controls.Add(Me.cboHanteiTanto)
        Me.Controls.Add(Me.lblHenkoYohi)
        Me.Controls.Add(Me.JalnorexPanel6)
        Me.Controls.Add(Me.JalnorexLabel79)
        Me.Controls.Add(Me.JalnorexLabel80)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.btnAffirmation)
        Me.Name = "frmShzKentouInput"
        Me.Text = "消費税検討情報入力"
        Me.pnlKentouInfo.ResumeLayout(False)
        Me.JalnorexPanel2.ResumeLayout(False)
        Me.JalnorexPanel3.ResumeLayout(False)
        Me.JalnorexPanel4.ResumeLayout(False)
        Me.JalnorexPanel5.ResumeLayout(False)
        Me.WorkBook2.ResumeLayout(False)
        Me.JalnorexPanel6.ResumeLayout(False)
        Me.gpbKoteiGuide.ResumeLayout(False)
        CType(Me.txtKi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKazeiUriage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariukeShz1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShire1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetsubiToshi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaribaraiShz1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuHonsoku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuKani1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokkiJiko1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKazeiUriage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariukeShz2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShire2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetsubiToshi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaribaraiShz2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuHonsoku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuKani2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokkiJiko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKazeiUriage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariukeShz3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShire3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetsubiToshi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaribaraiShz3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuHonsoku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuKani3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokkiJiko3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKazeiUriage4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariukeShz4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShire4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetsubiToshi4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaribaraiShz4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuHonsoku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuKani4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokkiJiko4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtHonnendoInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboHanteiTanto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
