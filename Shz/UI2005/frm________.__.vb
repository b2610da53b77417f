' Declares the controls of frmShzShinkokushoIppan as Friend WithEvents fields: labels, numeric,
' text, combo, result and check editors. Because they are WithEvents, any method in this class
' with a Handles clause naming one of them is unhooked from the old control and hooked to the new
' one whenever the field is reassigned. Until a field is assigned, it is Nothing and no such
' handler runs.
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzShinkokushoIppan : Inherits frmShzTreePageBase

    ''' <summary>
    ''' lblNo21 through lblNo26 are JalnorexTransparentLabel, while lblNo17 through lblNo20 are
    ''' JalnorexLabel, so code that treats the numbered labels alike must allow for both types.
    ''' </summary>
    Friend WithEvents lblNo25 As JalnorexTransparentLabel
    Friend WithEvents lblNo24 As JalnorexTransparentLabel
    Friend WithEvents lblSasihikinofuJotoWarigaku As JalnorexLabel
    Friend WithEvents lblKikakuteiJotoWarigaku As JalnorexLabel
    Friend WithEvents lblShuseiSinkoku2 As JalnorexLabel
    Friend WithEvents lblNo23 As JalnorexTransparentLabel
    Friend WithEvents lblTyukannofuKanpuJotoWarigaku As JalnorexLabel
    Friend WithEvents lblNo22 As JalnorexTransparentLabel
    Friend WithEvents lblNofuJotoWarigaku As JalnorexLabel
    Friend WithEvents lblNo21 As JalnorexTransparentLabel
    Friend WithEvents lblTyukannofuJotoWarigaku As JalnorexLabel
    Friend WithEvents lblNo20 As JalnorexLabel
    Friend WithEvents lblNo19 As JalnorexLabel
    Friend WithEvents lblNozeigaku As JalnorexLabel
    Friend WithEvents lblKanpugaku As JalnorexLabel
    Friend WithEvents lblJotoWarigaku As JalnorexLabel
    Friend WithEvents lblNo18 As JalnorexLabel
    Friend WithEvents lblNo17 As JalnorexLabel
    Friend WithEvents lblSasihikizeigaku2 As JalnorexLabel
    Friend WithEvents lblKojofusokukanpuzeigaku2 As JalnorexLabel
    Friend WithEvents lblTihoShohizeiKazeihyojun As JalnorexLabel
    Friend WithEvents lblTihoSyohizeiKeisan As JalnorexLabel
    Friend WithEvents lblNo26 As JalnorexTransparentLabel
    ''' <summary>
    ''' txtSyohizeiGokei is a JalnorexNumericEditor, not a text editor, so code reading or setting
    ''' it goes through the numeric editor's members.
    ''' </summary>
    Friend WithEvents txtSyohizeiGokei As JalnorexNumericEditor
    Friend WithEvents lblSankoJiko As JalnorexLabel
    Friend WithEvents lblFukijiko As JalnorexLabel
    Friend WithEvents lblShohizeigakukeisanTokurei As JalnorexLabel
    Friend WithEvents lblGenkinshugiKaikei As JalnorexLabel
    Friend WithEvents lblKojisinkoKijun As JalnorexLabel
    Friend WithEvents lblNobebaraiKijun As JalnorexLabel
    Friend WithEvents lblKappuKijun As JalnorexLabel
    ''' <summary>
    ''' Fields suffixed 1 and 2 are separate controls; nothing declared here links their values, so
    ''' any pairing is kept by the code that uses them.
    ''' </summary>
    Friend WithEvents txtPersentFreeKingaku2 As JalnorexNumericEditor
    Friend WithEvents txt3Persent2 As JalnorexNumericEditor
    Friend WithEvents txt4Persent2 As JalnorexNumericEditor
    Friend WithEvents txtPersentFreeKingaku1 As JalnorexNumericEditor
    Friend WithEvents txt3Persent1 As JalnorexNumericEditor
    Friend WithEvents txt4Persent1 As JalnorexNumericEditor
    Friend WithEvents lbl3Persent1 As JalnorexLabel
    Friend WithEvents lbl4Persent1 As JalnorexLabel
    Friend WithEvents lblKazeiHyojungaku2 As JalnorexLabel
    Friend WithEvents lblUtiwake As JalnorexLabel
    ''' <summary>
    ''' txtPersentFree1 and txtPersentFree2 are JalnorexTextEditor, unlike the similarly named
    ''' txtPersentFreeKingaku fields, which are numeric editors.
    ''' </summary>
    Friend WithEvents txtPersentFree1 As JalnorexTextEditor
    Friend WithEvents txtPersentFree2 As JalnorexTextEditor
    Friend WithEvents txtYubinkyoku As JalnorexTextEditor
    Friend WithEvents lblKozaNo As JalnorexLabel
    Friend WithEvents lblYokin As JalnorexLabel
    Friend WithEvents txtKinyu2 As JalnorexTextEditor
    Friend WithEvents txtKijunKikanKaeiUriagedaka As JalnorexNumericEditor
    Friend WithEvents lblKijunKikanKaeiUriagedaka As JalnorexLabel
    ''' <summary>
    ''' txtKinyu1 is a JalnorexMultiLineTextBox while txtKinyu2 is a JalnorexTextEditor, so code
    ''' handling both cannot assume one shared control type.
    ''' </summary>
    Friend WithEvents txtKinyu1 As JalnorexMultiLineTextBox
    ''' <summary>
    ''' Each combo editor is its own field, so a Handles clause must name each one it should respond
    ''' to.
    ''' </summary>
    Friend WithEvents cboSinkoku As JalnorexComboEditor
    Friend WithEvents cboKinyu2 As JalnorexComboEditor
    Friend WithEvents cboKinyu1 As JalnorexComboEditor
    Friend WithEvents txtTyukannofuKanpuJotoWarigaku As JalnorexNumericEditor
    Friend WithEvents txtSasihikizeigaku2 As JalnorexNumericEditor
    Friend WithEvents txtNozeigaku As JalnorexNumericEditor
    Friend WithEvents txtNofuJotoWarigaku As JalnorexNumericEditor
    Friend WithEvents txtSasihikinofuJotoWarigaku As JalnorexNumericEditor
    Friend WithEvents txtTyukannofuJotoWarigaku As JalnorexNumericEditor
    Friend WithEvents txtKikakuteiJotoWarigaku As JalnorexNumericEditor
    Friend WithEvents txtKanpugaku As JalnorexNumericEditor
    Friend WithEvents txtKojofusokukanpuzeigaku2 As JalnorexNumericEditor
    Friend WithEvents txtSasihikinofuzeigaku As JalnorexNumericEditor
    ''' <summary>
    ''' txtNozeiti1 and txtNozeiti2 use JalnorexResultTextEditor, a different type from the numeric
    ''' editors above them.
    ''' </summary>
    Friend WithEvents txtNozeiti1 As JalnorexResultTextEditor
    Friend WithEvents txtNozeiti2 As JalnorexResultTextEditor
    ''' <summary>
    ''' The check editors are separate fields, each raising its own events; a Yuko field and its
    ''' Muko counterpart are not linked by anything declared here.
    ''' </summary>
    Friend WithEvents chkKappuKijunYuko As JalnorexCheckEditor
    Friend WithEvents chkNobebaraiKijunMuko As JalnorexCheckEditor
    Friend WithEvents chkNobebaraiKijunYuko As JalnorexCheckEditor
    Friend WithEvents chkKojisinkoKijunMuko As JalnorexCheckEditor
    Friend WithEvents chkKojisinkoKijunYuko As JalnorexCheckEditor
    Friend WithEvents chkGenkinshugiKaikeiMuko As JalnorexCheckEditor
    Friend WithEvents chkGenkinshugiKaikeiYuko As JalnorexCheckEditor
    Friend WithEvents chkShohizeigakukeisanTokureiMuko As JalnorexCheckEditor

End Class
