' Copies the amounts and override flags entered on this sheet into the first row of its data
' table, checks the page before it is left, and keeps the scrolling panel at its top when the page
' is shown. SetData reads each text box's DBValue and, for some boxes, its IsOverWrite state into
' the row field with the same stem. PageCheck commits the pending edit before calling the page
' check routine, so the check sees the latest input. The override controller is created with the
' form and released when the form is disposed.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Util2005.Shz10PerCalculation
Imports System.Diagnostics.CodeAnalysis
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework

Partial Public Class frmShz10PerFuhyo21
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Built with this form as its constructor argument and set to Nothing in the Disposed handler
    ''' below.
    ''' </summary>
    Private shzOverWriteControler As New ShzOverWriteControler(Me)

#Region "Dataアクセス"

    ''' <summary>
    ''' Writes into row 0 of T_Shz10PerFhyo2_1Ippan, so that row must already exist; on an empty
    ''' table the indexer throws before any value is stored.
    ''' </summary>
    Friend Overrides Sub SetData()

        Dim TargetData As Shz10PerFhyo2_1IppanData.T_Shz10PerFhyo2_1IppanRow

        TargetData = Shz10PerFhyo21Ippan.T_Shz10PerFhyo2_1Ippan(0)
        '売上金額
        TargetData.NFhyo2_1Kingaku1D = txtFhyo2_1Kingaku1D.DBValue
        TargetData.NFhyo2_1Kingaku1E = txtFhyo2_1Kingaku1E.DBValue
        ' These two flags are stored only when m_isUseOverWrite is set; otherwise the row keeps
        ' whatever flags it already held.
        If m_isUseOverWrite Then
            TargetData.Fhyo2_1Kingaku1DKbn = txtFhyo2_1Kingaku1D.IsOverWrite
            TargetData.Fhyo2_1Kingaku1EKbn = txtFhyo2_1Kingaku1E.IsOverWrite
        End If
        '課税仕入高
        TargetData.NFhyo2_1Kingaku2F = txtFhyo2_1Kingaku2F.DBValue
        '課税貨物にかかる消費税額
        TargetData.NFhyo2_1Kingaku3F = txtFhyo2_1Kingaku3F.DBValue
        '控除対象仕入税額の計算の特例の税額の計算に係る事項
        TargetData.NFhyo2_1Kingaku6F = txtFhyo2_1Kingaku6F.DBValue
        '課税売上割合に準ずる割合
        TargetData.NKazeiUriageRate = txtKazeiUriageRate.DBValue
        ' Unlike the gated pairs, this flag is stored regardless of m_isUseOverWrite.
        TargetData.KazeiUriageRateKbn = txtKazeiUriageRate.IsOverWrite
        '課税標準額
        TargetData.NFhyo2_1Kingaku9D = txtFhyo2_1Kingaku9D.DBValue
        TargetData.NFhyo2_1Kingaku9E = txtFhyo2_1Kingaku9E.DBValue
        ' Same gating as the Kingaku1 pair: without m_isUseOverWrite the 9D and 9E flags in the
        ' row are left unchanged.
        If m_isUseOverWrite Then
            TargetData.Fhyo2_1Kingaku9DKbn = txtFhyo2_1Kingaku9D.IsOverWrite
            TargetData.Fhyo2_1Kingaku9EKbn = txtFhyo2_1Kingaku9E.IsOverWrite
        End If
        'うち課された課税標準額
        TargetData.NFhyo2_1Kingaku10D = txtFhyo2_1Kingaku10D.DBValue
        ' The flags for 10, 12, 23 and 24 are saved unconditionally, and they go to NFhyo2_1…Kbn
        ' fields rather than the Fhyo2_1…Kbn fields used by the gated flags.
        TargetData.NFhyo2_1Kingaku10DKbn = txtFhyo2_1Kingaku10D.IsOverWrite
        TargetData.NFhyo2_1Kingaku10E = txtFhyo2_1Kingaku10E.DBValue
        TargetData.NFhyo2_1Kingaku10EKbn = txtFhyo2_1Kingaku10E.IsOverWrite
        '売上げの返還等対価に係る税額
        TargetData.NFhyo2_1Kingaku11E = txtFhyo2_1Kingaku11E.DBValue
        '貸倒れに係る税額
        TargetData.NFhyo2_1Kingaku12E = txtFhyo2_1Kingaku12E.DBValue
        TargetData.NFhyo2_1Kingaku12EKbn = txtFhyo2_1Kingaku12E.IsOverWrite
        '控除税額小計
        TargetData.NFhyo2_1Kingaku13D = txtFhyo2_1Kingaku13D.DBValue
        TargetData.NFhyo2_1Kingaku13E = txtFhyo2_1Kingaku13E.DBValue
        '控除不足還付税額
        TargetData.NFhyo2_1Kingaku14D = txtFhyo2_1Kingaku14D.DBValue
        TargetData.NFhyo2_1Kingaku14E = txtFhyo2_1Kingaku14E.DBValue
        '課税資産の譲渡等の対価の額
        TargetData.NFhyo2_1Kingaku16X = txtFhyo2_1Kingaku16X.DBValue
        TargetData.NFhyo2_1Kingaku16D = txtFhyo2_1Kingaku16D.DBValue
        TargetData.NFhyo2_1Kingaku16E = txtFhyo2_1Kingaku16E.DBValue
        TargetData.NFhyo2_1Kingaku16F = txtFhyo2_1Kingaku16F.DBValue
        TargetData.NFhyo2_1Kingaku17X = txtFhyo2_1Kingaku17X.DBValue
        TargetData.NFhyo2_1Kingaku17D = txtFhyo2_1Kingaku17D.DBValue
        TargetData.NFhyo2_1Kingaku17E = txtFhyo2_1Kingaku17E.DBValue
        TargetData.NFhyo2_1Kingaku17F = txtFhyo2_1Kingaku17F.DBValue
        TargetData.NFhyo2_1Kingaku18X = txtFhyo2_1Kingaku18X.DBValue
        TargetData.NFhyo2_1Kingaku18D = txtFhyo2_1Kingaku18D.DBValue
        TargetData.NFhyo2_1Kingaku18E = txtFhyo2_1Kingaku18E.DBValue
        TargetData.NFhyo2_1Kingaku18F = txtFhyo2_1Kingaku18F.DBValue
        TargetData.NFhyo2_1Kingaku19X = txtFhyo2_1Kingaku19X.DBValue
        TargetData.NFhyo2_1Kingaku19D = txtFhyo2_1Kingaku19D.DBValue
        TargetData.NFhyo2_1Kingaku19E = txtFhyo2_1Kingaku19E.DBValue
        TargetData.NFhyo2_1Kingaku19F = txtFhyo2_1Kingaku19F.DBValue
        TargetData.NFhyo2_1Kingaku20X = txtFhyo2_1Kingaku20X.DBValue
        TargetData.NFhyo2_1Kingaku20D = txtFhyo2_1Kingaku20D.DBValue
        TargetData.NFhyo2_1Kingaku20E = txtFhyo2_1Kingaku20E.DBValue
        TargetData.NFhyo2_1Kingaku20F = txtFhyo2_1Kingaku20F.DBValue
        TargetData.NFhyo2_1Kingaku21D = txtFhyo2_1Kingaku21D.DBValue
        TargetData.NFhyo2_1Kingaku21E = txtFhyo2_1Kingaku21E.DBValue
        TargetData.NFhyo2_1Kingaku22D = txtFhyo2_1Kingaku22D.DBValue
        TargetData.NFhyo2_1Kingaku22E = txtFhyo2_1Kingaku22E.DBValue
        TargetData.NFhyo2_1Kingaku23D = txtFhyo2_1Kingaku23D.DBValue
        TargetData.NFhyo2_1Kingaku23DKbn = txtFhyo2_1Kingaku23D.IsOverWrite
        TargetData.NFhyo2_1Kingaku23E = txtFhyo2_1Kingaku23E.DBValue
        TargetData.NFhyo2_1Kingaku23EKbn = txtFhyo2_1Kingaku23E.IsOverWrite
        TargetData.NFhyo2_1Kingaku24D = txtFhyo2_1Kingaku24D.DBValue
        TargetData.NFhyo2_1Kingaku24DKbn = txtFhyo2_1Kingaku24D.IsOverWrite
        TargetData.NFhyo2_1Kingaku24E = txtFhyo2_1Kingaku24E.DBValue
        TargetData.NFhyo2_1Kingaku24EKbn = txtFhyo2_1Kingaku24E.IsOverWrite
        TargetData.NFhyo2_1Kingaku25D = txtFhyo2_1Kingaku25D.DBValue
        TargetData.NFhyo2_1Kingaku25E = txtFhyo2_1Kingaku25E.DBValue

    End Sub

#End Region

#Region "フォームイベント"


    ''' <summary>
    ''' Drops the reference to the controller that was given this form at construction.
    ''' </summary>
    Private Sub frmShz10PerFhyo21_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        '上書き列制御クラスを破棄する
        shzOverWriteControler = Nothing
    End Sub

#End Region

#Region "ページチェック"

    ''' <summary>
    ''' Returns True only when PageCheck10PerFhyo21 passes. Any exception, including one from that
    ''' routine, is shown to the user and turned into False.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean
        Try
            '表示中の項目を確定してチェック開始する
            Me.Validate()
            If PageCheck10PerFhyo21() Then
                '最上部へ移動
                pnlMain.AutoScrollPosition = New Point(0, 0)
                ' The scroll reset runs first so the first amount box is in view when it receives
                ' focus after a passing check.
                txtFhyo2_1Kingaku1D.Focus()
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return False
        End Try
    End Function

#End Region

#Region "ページ移動処理"
    ''' <summary>
    ''' Runs the base page selection first, then resets the panel's scroll so the sheet opens at its
    ''' top each time the page is selected.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        pnlMain.AutoScrollPosition = New Point(0, 0)
    End Sub
#End Region

End Class
