' Declares the designer-held controls, fixed Japanese text constants and shared state fields of a
' form that inherits FormBase, and shows no logic. The controls come in sets numbered 1 to 4: two
' rows of numeric editors and one row of check editors, backed by Kisu1 to Kisu4, two exclusion
' parameter objects and an error flag.
Imports GrapeCity.Win.ElTabelle.XlsIO
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports GrapeCity.Win.Editors
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Framework.Data.ExclusionResultData

<ClassVersionAttribute("10.2.0")> _
Partial Public Class frmShzKentouInput
    Inherits FormBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses on other parts of this partial class bind to these controls'
    ''' events, and Friend keeps them visible across the assembly.
    ''' </summary>
    Friend WithEvents JalnorexLine3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLabel3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Numeric editors go in reverse order, 4 down to 1, so nothing may rely on declaration order
    ''' to match the numeric suffix.
    ''' </summary>
    Friend WithEvents txtKamikiKyuyoShiharaiGaku4 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKamikiKyuyoShiharaiGaku3 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKamikiKyuyoShiharaiGaku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKamikiKyuyoShiharaiGaku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKamikiJunUriage As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKamikiKyuyoShiharaiGaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKamikiKazeiUriage4 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKamikiKazeiUriage3 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKamikiKazeiUriage2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' One check editor sits beside each numbered pair of numeric editors, giving four of each
    ''' kind.
    ''' </summary>
    Friend WithEvents chkDai6shu4 As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDai6shu3 As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDai6shu2 As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDai6shu1 As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents txtKamikiKazeiUriage1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

    '消費税テキスト
    Private Const ShzKazeiJigyoshaSentakuTodokedesho As String = "消費税課税事業者選択届出書"
    ''' <summary>
    ''' Each constant holds the full Japanese title of a consumption tax notification, so any
    ''' comparison against them must match the exact text.
    ''' </summary>
    Private Const ShzKazeiJigyoshaSentakuHutekiyoTodokedesho As String = "消費税課税事業者選択不適用届出書"
    Private Const ShzKaniKazeiSeidoSentakuTodokedesho As String = "消費税簡易課税制度選択届出書"
    Private Const ShzKaniKazeiSeidoSentakuHutekiyoTodokedesho As String = "消費税簡易課税制度選択不適用届出書"
    '消費税MessageID
    Private Const ShzCfmMsgID As String = "Shz_Con_DataUpdate"

    ''' <summary>
    ''' These hold the Japanese words for "applicable" and "not applicable".
    ''' </summary>
    Private Const Tekiyo As String = "適用"
    Private Const Hutekiyo As String = "不適用"
    ''' <summary>
    ''' Written in half-width katakana, so its width differs from the full-width text around it.
    ''' </summary>
    Private Const F9KeyString As String = "ﾃﾞｰﾀ引用"

    ''' <summary>
    ''' Four integers, one per numbered set, that stay 0 until assigned.
    ''' </summary>
    Private Kisu1 As Integer
    Private Kisu2 As Integer
    Private Kisu3 As Integer
    Private Kisu4 As Integer

    '入力排他に使用
    Protected exParam As Jalnorex.Ixvorio.Framework.Data.ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Protected so derived forms can read both exclusion parameter sets.
    ''' </summary>
    Protected exZaiParam As Jalnorex.Ixvorio.Framework.Data.ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Starts as False, like any Boolean field.
    ''' </summary>
    Private isExclusionErr As Boolean

End Class
