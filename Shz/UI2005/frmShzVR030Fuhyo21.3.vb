' Shared predicates sort the form's numeric editors into row and column groups by matching each
' control's Name against a regular expression. Every check casts the editor to Control and tests
' only the end of the name, because the patterns are anchored with $ and not ^.
Imports Jalnorex.Ixvorio
Imports System.Text.RegularExpressions

Partial Public Class frmShzVR030Fuhyo21
    Inherits frmShz8PerTreePageBase

#Region "常時集計対象: 行ごとに列計の差をとり最終列に集計します."

    '**************************************************
    '** 名称 : 表示表の設定対象の金額項目を取得します.
    '** 
    '** 引数 : 
    '**        Byval c As フォーム上のEssamNumericEditorコントロール 
    '** 戻値 : boolean 真に該当する場合
    '**************************************************
    Private Shared Function IsKingaku20Editor(ByVal c As Framework.UI.JalnorexNumericEditor) As Boolean

        ' Row 20 in columns D, E, F or X, so "txtFhyo2_1Kingaku20X" matches and
        ' "txtFhyo2_1Kingaku20G" does not.
        Return (Regex.IsMatch(DirectCast(c, Control).Name, "txtFhyo2_1Kingaku20([D-F]|X)$"))

    End Function

    Private Shared Function IsKingaku1718DeEditor(ByVal c As Framework.UI.JalnorexNumericEditor) As Boolean

        Return (Regex.IsMatch(DirectCast(c, Control).Name, "txtFhyo2_1Kingaku(17|18)(D|E)$"))

    End Function

    Private Shared Function IsKingaku1718FXOr19Editor(ByVal c As Framework.UI.JalnorexNumericEditor) As Boolean

        ' Columns F and X of rows 17 and 18, plus all four columns of row 19.
        Return (Regex.IsMatch(DirectCast(c, Control).Name, "txtFhyo2_1Kingaku(17|18)(F|X)$")) OrElse (Regex.IsMatch(DirectCast(c, Control).Name, "txtFhyo2_1Kingaku19([D-F]|X)$"))

    End Function

    Private Shared Function IsKingaku9To14FEditor(ByVal c As Framework.UI.JalnorexNumericEditor) As Boolean

        ' The alternation covers rows 9 to 14, so "Kingaku14F" matches while "Kingaku15F" and
        ' "Kingaku19F" fail.
        Return (Regex.IsMatch(DirectCast(c, Control).Name, "txtFhyo2_1Kingaku(9|1[0-4])F$"))

    End Function

    Private Shared Function IsKingaku9To14DeEditor(ByVal c As Framework.UI.JalnorexNumericEditor) As Boolean

        Return (Regex.IsMatch(DirectCast(c, Control).Name, "txtFhyo2_1Kingaku(9|1[0-4])(D|E)$"))

    End Function

    Private Shared Function IsResultKingaku9To12Editor(ByVal c As Framework.UI.JalnorexResultNumericEditor) As Boolean

        ' Takes the result editor type and covers only rows 9 to 12 in columns D to F.
        Return (Regex.IsMatch(DirectCast(c, Control).Name, "txtFhyo2_1Kingaku(9|1[0-2])[D-F]$"))

    End Function

#End Region

End Class
