Partial Class frmShzKentouInput
    Inherits Ixvorio.Framework.UI.FormBase

    Public Sub New()
        MyBase.New()
        isExclusionErr = False
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents JalnorexFunctionControl1 As Framework.UI.JalnorexFunctionControl
    Friend WithEvents JalnorexStatusBar1 As Framework.UI.JalnorexStatusBar
    Friend WithEvents JalnorexHeaderControl1 As Framework.UI.JalnorexHeaderControl
    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As System.Windows.Forms.Label
    Friend WithEvents btnAffirmation As Framework.UI.JalnorexButton
    Friend WithEvents WorkBook2 As Global.GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents JalnorexDateTimeEditor1 As Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents JalnorexLabel19 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel20 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel21 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel22 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel23 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel24 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel25 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel26 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel27 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel29 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel30 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel31 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLabel74 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexPanel2 As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel3 As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel4 As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel5 As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLabel54 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel67 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel75 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel76 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel77 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel78 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel79 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel80 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexPanel6 As Framework.UI.JalnorexPanel
    Friend WithEvents lblKentouInfo As Framework.UI.JalnorexLabel
    Friend WithEvents pnlKentouInfo As Framework.UI.JalnorexPanel
    Friend WithEvents txtZeigakuKani1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigakuHonsoku1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSetsubiToshi As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokkiJiko1 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKi4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKi3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKi2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKi1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaribaraiShz1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSetsubiToshi1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShire1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKariukeShz1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiUriage1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents chkDai5shu1 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDai4shu1 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDai3shu1 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDai2shu1 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDai1shu1 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblZeigakuKani As Framework.UI.JalnorexLabel
    Friend WithEvents lblYokunen As Framework.UI.JalnorexLabel
    Friend WithEvents lblTonen As Framework.UI.JalnorexLabel
    Friend WithEvents lblZennen As Framework.UI.JalnorexLabel
    Friend WithEvents lblZenzennen As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokkiJiko As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuHonsoku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariBaraiShz As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariukeShz As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriage As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblGyoshuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblItaru As Framework.UI.JalnorexLabel
    Friend WithEvents lblKi As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuInfo As Framework.UI.JalnorexLabel
    Friend WithEvents lblJi As Framework.UI.JalnorexLabel
    Friend WithEvents optKani1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optMenzei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optHonsoku1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKazeiShire As Framework.UI.JalnorexLabel
    Friend WithEvents lblHanteiInfo As Framework.UI.JalnorexLabel
    Friend WithEvents lblHonnendoInfo As Framework.UI.JalnorexLabel
    Friend WithEvents txtZeigakuKani4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigakuHonsoku4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigakuKani3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigakuHonsoku3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigakuKani2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigakuHonsoku2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokkiJiko3 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtTokkiJiko4 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtTokkiJiko2 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKaribaraiShz4 As Framework.UI.JalnorexNumericEditor
End Class
