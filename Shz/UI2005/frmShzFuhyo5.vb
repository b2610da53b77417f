Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Util
Imports Jalnorex.Ixvorio.Shz.Data2005.Fuhyo
Imports Jalnorex.Ixvorio.Shz.Data2005

<Framework.Library.Attribute.ClassVersion("1.6.0")>
Partial Public Class frmShzFuhyo5
	Inherits frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The digit before "shu" picks the category, matching lbl1shuJigyo to lbl5shuJigyo, and the
    ''' trailing 1 or 2 picks the column; for example, txt3shuJigyo1 is category 3 in column 1.
    ''' </summary>
    Friend WithEvents txt3shuJigyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt4shuJigyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt5shuJigyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The column 2 editors start here with category 1. The column 2 editors for categories 4 and 5
    ''' are declared further down, beside txtKasidaoreKaishuShohizeigaku, so declaration order does
    ''' not follow category order.
    ''' </summary>
    Friend WithEvents txt1shuJigyo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt2shuJigyo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt3shuJigyo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' There are ten editors for the two-category 75% rule and one for the single-category rule.
    ''' The labels are counted separately, lbl2Shurui75Over1 to 11 and lbl1Shurui75Over1 to 3, so
    ''' label and editor suffixes do not pair one to one.
    ''' </summary>
    Friend WithEvents txt2Shurui75Over10 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' These declarations run from suffix 10 down to 1, so a control's place in this list does not
    ''' give its suffix.
    ''' </summary>
    Friend WithEvents txt2Shurui75Over9 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt2Shurui75Over8 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt2Shurui75Over7 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt2Shurui75Over6 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt2Shurui75Over5 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt2Shurui75Over4 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt2Shurui75Over3 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt2Shurui75Over2 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt2Shurui75Over1 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Unlike the two-category editors, this editor has no numeric suffix, so a name built from a
    ''' suffix number does not match it.
    ''' </summary>
    Friend WithEvents txt1Shurui75Over As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKeisansikiSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoTaishoSiirezeigaku3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl1Shurui75Over2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl1Shurui75Over1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblGensokukeisanTekiyo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblGensokukeisanTekiyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoTaishoSiirezeigaku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoTaishoSiirezeigaku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoKubnbetuUriagedaka As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblUriagedakaShohizeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The row-number labels are declared in blocks out of numeric order, lblNo30 down to lblNo27
    ''' here and lower numbers further down, so position in this list says nothing about the row
    ''' number.
    ''' </summary>
    Friend WithEvents lblNo30 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo29 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo28 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo27 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The Keisansiki labels run from lblKeisansiki10 down to lblKeisansiki2. lblKeisansiki1 is
    ''' placed among the two-category labels, between lbl2Shurui75Over3 and lbl2Shurui75Over2.
    ''' </summary>
    Friend WithEvents lblKeisansiki10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisansiki9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisansiki8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisansiki7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisansiki6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisansiki5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisansiki4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisansiki3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisansiki2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These two-category labels also run in descending order, and lbl2Shurui75Over2 comes after
    ''' lblKeisansiki1 rather than directly after lbl2Shurui75Over3.
    ''' </summary>
    Friend WithEvents lbl2Shurui75Over9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl2Shurui75Over8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl2Shurui75Over7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl2Shurui75Over6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl2Shurui75Over5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl2Shurui75Over4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl2Shurui75Over3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisansiki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl2Shurui75Over2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSanshutsugaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Every type here is written in full, though the file also imports
    ''' Jalnorex.Ixvorio.Framework.UI. The declared types are therefore the same whether they are
    ''' written in full or short.
    ''' </summary>
    Friend WithEvents lblNo17 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo16 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo15 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo14 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl5shuJigyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl4shuJigyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl3shuJigyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl2shuJigyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl1shuJigyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo22 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo23 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' With the three column 2 editors declared earlier, these two complete the set txt1shuJigyo2
    ''' to txt5shuJigyo2.
    ''' </summary>
    Friend WithEvents txt5shuJigyo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt4shuJigyo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' frmShzFuhyo2 also has a field with this name, but it belongs to that other class. The two
    ''' controls are separate objects, and nothing here links them.
    ''' </summary>
    Friend WithEvents txtKasidaoreKaishuShohizeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Of the two category total editors, txtJigyoKubnbetuGokeigaku1 uses the Result editor type
    ''' and txtJigyoKbnbetuGokeigaku2 uses the plain numeric editor type. The two also spell the
    ''' middle of their names differently, so a search on one spelling misses the other.
    ''' </summary>
    Friend WithEvents txtJigyoKubnbetuGokeigaku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' This name spells "Taisho" while the next field spells "Taisyo". Both are plain numeric
    ''' editors, unlike the Result editor txtKazeiHyojunShohizeigaku that follows them.
    ''' </summary>
    Friend WithEvents txtKojoTaishoSiirezeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKojoTaisyoSiireShohizeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' This editor and lblKazeiHyojunShohizeigaku share the part of the name after the prefix.
    ''' lblKasidaoreKaishuShohizeigaku and txtKasidaoreKaishuShohizeigaku follow the same pairing.
    ''' </summary>
    Friend WithEvents txtKazeiHyojunShohizeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblNo26 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo24 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo21 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo20 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo19 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoTaishoSiireKeisansikiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Because these fields are Friend, any code in the same assembly can read these controls or
    ''' assign new ones to them, not only this form.
    ''' </summary>
    Friend WithEvents lblNo9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblUriagetaikaShohizeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKasidaoreKaishuShohizeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiHyojunShohizeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The row-number labels cover lblNo1 to lblNo30 with no gaps, plus the extra lblNo29_2 next to
    ''' lblNo29.
    ''' </summary>
    Friend WithEvents lblNo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	''' <summary>上書き制御</summary>
	Private shzOverWriteControler As New ShzOverWriteControler(Me)                            ' 内部処理管理クラス

	''' <summary>
	''' This field is Nothing until it is assigned.
	''' </summary>
	Private formKbn As String
	''' <summary>
	''' This field is False until it is assigned. As a Boolean it has only two states, so a value
	''' that was never set cannot be told apart from one explicitly set to False.
	''' </summary>
	Private HojinKojinKbn As Boolean

End Class
