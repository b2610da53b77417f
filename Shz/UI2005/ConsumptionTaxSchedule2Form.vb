' Declares the controls of a schedule page built on frmShz8PerTreePageBase: fifteen-plus
' JalnorexLine rules, many JalnorexLabel captions, and numeric editors for the amount rows. Every
' control is a Friend WithEvents field, so Handles clauses can bind to its events and other code
' in the same assembly can reach it. The form privately holds a ShzOverWriteControler created with
' the form itself, plus a Boolean flag. The constructor runs InitializeComponent. Dispose frees
' the components container only when disposing is True and the container exists, and then always
' hands off to the base class.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports FuhyoBase2.Utility
Imports Jalnorex.Ixvorio.Common.UI

<ClassVersionAttribute("11.1.0")> _
Partial Public Class frmShz8PerFuhyo2
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one detaches handlers from
    ''' the old instance and attaches them to the new one, so replace controls through the field
    ''' rather than behind its back.
    ''' </summary>
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2Kingaku21 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku141 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku182 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku181 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku192 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku191 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku212 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku211 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku201 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku202 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku173 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku172 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku171 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtFhyo2Kingaku21 and txtFhyo2Kingaku20 use JalnorexResultNumericEditor, while the other
    ''' amount editors use JalnorexNumericEditor, so a change of type here must be matched wherever
    ''' these fields are assigned.
    ''' </summary>
    Friend WithEvents txtFhyo2Kingaku21 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2Kingaku20 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo2Kingaku174 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This field and lblFhyo2Kingaku223 are JalnorexTransparentLabel, while the other labels are
    ''' JalnorexLabel. Keep the declared type in step with the instance InitializeComponent creates,
    ''' or the assignment there no longer fits.
    ''' </summary>
    Friend WithEvents lblFhyo2Kingaku214 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblChosei As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihiki As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku183 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku193 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These four amount editors, for rows 22, 19, 18 and 17, are plain JalnorexNumericEditor
    ''' instances, unlike the result editors for rows 20 and 21 above.
    ''' </summary>
    Friend WithEvents txtFhyo2Kingaku22 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2Kingaku19 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2Kingaku18 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2Kingaku17 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo2Kingaku223 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2Kingaku222 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku203 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku221 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2Kingaku213 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKobetsuTaiou As Framework.UI.JalnorexLabel
    Friend WithEvents lbl95under As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiWari As Framework.UI.JalnorexLabel
    Friend WithEvents lbl5over As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents lblKazeiUriage As Framework.UI.JalnorexLabel

#Region " メンバ変数"
    ''' <summary>上書き制御</summary>
    Private shzOverWriteControler As New ShzOverWriteControler(Me)               '手入力制御クラス

    '手入力項目制御区分
    Private overWriteKbn As Boolean
#End Region

#Region " コンストラクタ"
    ''' <summary>
    ''' Field initializers run before this body, including the ShzOverWriteControler built with Me.
    ''' That controller therefore receives the form while every control field is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so components is never touched when it is Nothing. When
        ' disposing is False, managed objects are left alone because they may already be
        ' finalized.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This call runs whether or not the container was disposed, so base-class cleanup happens
        ' even when components is Nothing or disposing is False.
        MyBase.Dispose(disposing)
    End Sub

End Class
