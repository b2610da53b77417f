Partial Public Class frmShzShinkokushoKani
    Inherits frmShzTreePageBase

    Public Sub New()
        isFinishedLoading = False
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents JalnorexPanel11 As Framework.UI.JalnorexPanel
    Friend WithEvents txtTyukannofuJotoWarigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNofuzeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTyukannozeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents txtKazeihyojungaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents RowNumberLabel25 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents RowNumberLabel24 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtKikakuteiJotoWarigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents RowNumberLabel23 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTyukannofuKanpuJotoWarigaku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents RowNumberLabel22 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNofuJotoWarigaku As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel21 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTyukannofuJotoWarigaku As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel20 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKanpugaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents RowNumberLabel19 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents lblNozeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKanpugaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblJotoWarigaku As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel18 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKojofusokukanpuzeigaku2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents RowNumberLabel17 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents lblSasihikizeigaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojofusokukanpuzeigaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTihoShohizeiKazeihyojun As Framework.UI.JalnorexLabel
    Friend WithEvents lblTihoSyohizeiKeisan As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel16 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents RowNumberLabel15 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents RowNumberLabel14 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSasihikinofuzeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKikakuteizeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtKikakuteizeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents RowNumberLabel13 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents RowNumberLabel12 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel11 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuzeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel10 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTyukannozeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel9 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKojotaishoSirezeigaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKojokadaityoseizeigaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents RowNumberLabel8 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKojozeigakuShokei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents RowNumberLabel7 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojozeigakuShokei As Framework.UI.JalnorexLabel
    Friend WithEvents txtKasidaore As Framework.UI.JalnorexNumericEditor
    Friend WithEvents RowNumberLabel6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKasidaore As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHenkanTaika As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojotaishoSirezeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojokadaityoseizeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents RowNumberLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexPanel3 As Framework.UI.JalnorexPanel
    Friend WithEvents RowNumberLabel26 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLabel102 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents txtKazeikikanUriagedaka As Framework.UI.JalnorexResultNumericEditor
End Class
