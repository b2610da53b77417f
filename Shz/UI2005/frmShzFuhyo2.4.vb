' Chooses which of three enable patterns applies to the shown 付表2 row and finds the nested
' 消費税申告書本則 form; GetEnabledPattern checks ratio, fiscal-year start and apportionment flag in a
' fixed order, while GetShinkokushoIppan searches a control tree depth-first.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Partial Public Class frmShzFuhyo2
    Inherits frmShzTreePageBase

#Region "表示内容の活性化・非活性化パターン"

    ''' <summary>
    ''' 表示内容の活性化・非活性化パターン
    ''' </summary>
    Private Enum EnabledPattern
        ''' <summary>全額控除</summary>
        ZengakuKojo
        ''' <summary>一括比例配分</summary>
        IkkatuHirei
        ''' <summary>個別対応</summary>
        KobetsuTaio
    End Enum

    ''' <summary>
    ''' 表示内容の活性化・非活性化パターンを取得する
    ''' </summary>
    ''' <param name="shzFuhyo2Row">画面表示している付表2一般データテーブルの行</param>
    ''' <param name="shzKomonsakiInfoRow">顧問先情報データテーブルの行</param>
    ''' <returns>表示内容の活性化・非活性化パターン</returns>
    Private Function GetEnabledPattern(ByVal shzFuhyo2Row As ShzFhyo2IppanData.T_ShzFhyo2IppanRow, ByVal shzKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow) As EnabledPattern
        ' Only the date part is compared, so a year starting 2011/4/1 with a ratio of 96 gives
        ' ZengakuKojo without calling Is5OkuOver.
        If UserContext.Komonsaki.FromJigyoNendo.Date < #4/1/2012# Then '変更前
            If shzFuhyo2Row.KazeiUriageRate >= 95 Then
                Return EnabledPattern.ZengakuKojo
            End If
        Else '変更後
            Dim commonLogicGW As New ShzCommonLogicGW()
            ' From 2012/4/1 on, a ratio of 95 or more gives ZengakuKojo only when Is5OkuOver
            ' returns False; with True the ratio is ignored and the flag below decides.
            If commonLogicGW.Is5OkuOver(UserContext, m_CommonDS.ShzShinkokushoIppanData, m_CommonDS.ShzFhyo2IppanData) = False AndAlso shzFuhyo2Row.KazeiUriageRate >= 95 Then
                Return EnabledPattern.ZengakuKojo
            End If
        End If

        ' Reached only when full deduction did not apply; a True flag selects KobetsuTaio.
        If shzKomonsakiInfoRow.ShirekojoAnbunKbn Then
            Return EnabledPattern.KobetsuTaio
        End If

        Return EnabledPattern.IkkatuHirei
    End Function

#End Region

#Region "消費税申告書本則画面を取得する"

    ''' <summary>
    ''' 消費税申告書本則画面を取得する
    ''' </summary>
    ''' <param name="tc">対象のコントロール</param>
    ''' <returns>消費税申告書本則画面</returns>
    ''' <remarks>画面の開閉で直接物理削除されたフォームのコントロール変数にメソッドを実行して例外が発生するのを防止する為、必ず参照元のコントロール変数から処理すること</remarks>
    Private Function GetShinkokushoIppan(ByVal tc As Windows.Forms.Control) As frmShzShinkokushoIppan
        For Each Control As Windows.Forms.Control In tc.Controls
            If TypeOf Control Is frmShzShinkokushoIppan Then
                Return DirectCast(Control, frmShzShinkokushoIppan)
            End If
            ' Each child's subtree is searched before the next sibling, so the first match in
            ' depth-first order wins, and Nothing is returned when none exists.
            Dim comp As frmShzShinkokushoIppan = GetShinkokushoIppan(Control)
            If comp IsNot Nothing Then
                Return comp
            End If
        Next
        Return Nothing
    End Function

#End Region


End Class
