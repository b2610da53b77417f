Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Shz.Data2005.ShzVR051YoshikiSelectResultData
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Shz.SagyoData
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz2perFhyo2KaniData
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Objects
Imports Jalnorex.Ixvorio.Framework.Resources
Imports Jalnorex.Ixvorio.Framework.Common.Date
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Const.CommonConst
Imports Jalnorex.Ixvorio.Framework.Security

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region " 内部変数 "
    '出力結果保持用DataSet
#End Region

#Region "出力様式(VR05-1)変換処理"

#Region "8. 経過措置調整額等の控除額に関する明細書(平成26年4月1日から平成29年3月31日までの間用)"

    ''' <summary>
    ''' 付表4（10%用）の内容を付表4（8%用・簡易）へ設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set8perFhyo4KaniDataFrom10PerFhyo4_2Kani()

        '初期設定
        Dim _ent10Fhyo4 As Shz10PerFhyo4_2KaniData.T_Shz10PerFhyo4_2KaniRow = dataResultDs.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0)
        ' Only row 0 of each table in the shared dataResultDs is used, so both tables must already
        ' hold a row before this runs; an empty table makes the index fail. The target row is
        ' changed in place rather than added, so whatever the assignments below do not touch keeps
        ' its earlier value. Each source total column (suffix X) feeds the target D column of the
        ' same line number. The 1-D, 2-A, 2-B and 2-C flags are forced to False rather than
        ' copied, and 10-D and 16-D are cleared to null because they take no value from the
        ' source.
        Dim _oent8Fhyo4Kani As Shz8perFhyo4KaniData.T_Shz8perFhyo4KaniRow = dataResultDs.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani(0)

        '事務所ID
        _oent8Fhyo4Kani.NJimushoID = _ent10Fhyo4.NJimushoID
        '内部ID
        _oent8Fhyo4Kani.NNaibuID = _ent10Fhyo4.NNaibuID

        '1-Ａ
        _oent8Fhyo4Kani.NFhyo4Kingaku1A = _ent10Fhyo4.NFhyo4_2Kingaku1A
        '1-Ａ 消費税率の異なるごとの合計額区分
        _oent8Fhyo4Kani.NFhyo4Kingaku1AKbn = _ent10Fhyo4.NFhyo4_2Kingaku1AKbn
        '1-Ｂ
        _oent8Fhyo4Kani.NFhyo4Kingaku1B = _ent10Fhyo4.NFhyo4_2Kingaku1B
        '1-Ｂ 消費税率の異なるごとの合計額区分
        _oent8Fhyo4Kani.NFhyo4Kingaku1BKbn = _ent10Fhyo4.NFhyo4_2Kingaku1BKbn
        '1-Ｃ
        _oent8Fhyo4Kani.NFhyo4Kingaku1C = _ent10Fhyo4.NFhyo4_2Kingaku1C
        '1-Ｃ 消費税率の異なるごとの合計額区分
        _oent8Fhyo4Kani.NFhyo4Kingaku1CKbn = _ent10Fhyo4.NFhyo4_2Kingaku1CKbn
        '1-Ｄ合計（1-Ａ＋1-Ｂ＋1-Ｃ）
        _oent8Fhyo4Kani.NFhyo4Kingaku1D = _ent10Fhyo4.NFhyo4_2Kingaku1X

        '1-Ｄ合計（1-Ａ＋1-Ｂ＋1-Ｃ）
        _oent8Fhyo4Kani.Fhyo4Kingaku1DKbn = False

        '2-Ａ
        _oent8Fhyo4Kani.NFhyo4Kingaku2A = _ent10Fhyo4.NFhyo4_2Kingaku2A
        '2-Ａ合計
        _oent8Fhyo4Kani.Fhyo4Kingaku2AKbn = False
        '2-Ｂ
        _oent8Fhyo4Kani.NFhyo4Kingaku2B = _ent10Fhyo4.NFhyo4_2Kingaku2B
        '2-Ｂ合計
        _oent8Fhyo4Kani.Fhyo4Kingaku2BKbn = False
        '2-Ｃ
        _oent8Fhyo4Kani.NFhyo4Kingaku2C = _ent10Fhyo4.NFhyo4_2Kingaku2C
        '2-Ｃ合計
        _oent8Fhyo4Kani.Fhyo4Kingaku2CKbn = False
        '2-Ｄ合計（2-Ａ＋2-Ｂ＋2-Ｃ）
        _oent8Fhyo4Kani.NFhyo4Kingaku2D = _ent10Fhyo4.NFhyo4_2Kingaku2X

        '3-Ａ
        _oent8Fhyo4Kani.NFhyo4Kingaku3A = _ent10Fhyo4.NFhyo4_2Kingaku3A
        '3-Ｂ
        _oent8Fhyo4Kani.NFhyo4Kingaku3B = _ent10Fhyo4.NFhyo4_2Kingaku3B
        '3-Ｃ
        _oent8Fhyo4Kani.NFhyo4Kingaku3C = _ent10Fhyo4.NFhyo4_2Kingaku3C
        '3-Ｄ合計（3-Ａ＋3-Ｂ＋3-Ｃ）
        _oent8Fhyo4Kani.NFhyo4Kingaku3D = _ent10Fhyo4.NFhyo4_2Kingaku3X

        '4-Ａ
        _oent8Fhyo4Kani.NFhyo4Kingaku4A = _ent10Fhyo4.NFhyo4_2Kingaku4A
        '4-Ａ 消費税率の異なるごとの合計額区分
        _oent8Fhyo4Kani.NFhyo4Kingaku4AKbn = _ent10Fhyo4.NFhyo4_2Kingaku4AKbn
        '4-Ｂ
        _oent8Fhyo4Kani.NFhyo4Kingaku4B = _ent10Fhyo4.NFhyo4_2Kingaku4B
        '4-Ｂ 消費税率の異なるごとの合計額区分
        _oent8Fhyo4Kani.NFhyo4Kingaku4BKbn = _ent10Fhyo4.NFhyo4_2Kingaku4BKbn
        '4-Ｃ
        _oent8Fhyo4Kani.NFhyo4Kingaku4C = _ent10Fhyo4.NFhyo4_2Kingaku4C
        '4-Ｃ 消費税率の異なるごとの合計額区分
        _oent8Fhyo4Kani.NFhyo4Kingaku4CKbn = _ent10Fhyo4.NFhyo4_2Kingaku4CKbn
        '4-Ｄ合計（4-Ａ＋4-Ｂ＋4-Ｃ）
        _oent8Fhyo4Kani.NFhyo4Kingaku4D = _ent10Fhyo4.NFhyo4_2Kingaku4X

        '5-Ａ
        _oent8Fhyo4Kani.NFhyo4Kingaku5A = _ent10Fhyo4.NFhyo4_2Kingaku5A
        '5-Ａ 消費税率の異なるごとの合計額区分
        _oent8Fhyo4Kani.NFhyo4Kingaku5AKbn = _ent10Fhyo4.NFhyo4_2Kingaku5AKbn
        '5-Ｂ
        _oent8Fhyo4Kani.NFhyo4Kingaku5B = _ent10Fhyo4.NFhyo4_2Kingaku5B
        '5-Ｂ 消費税率の異なるごとの合計額区分
        _oent8Fhyo4Kani.NFhyo4Kingaku5BKbn = _ent10Fhyo4.NFhyo4_2Kingaku5BKbn
        '5-Ｃ
        _oent8Fhyo4Kani.NFhyo4Kingaku5C = _ent10Fhyo4.NFhyo4_2Kingaku5C
        '5-Ｃ 消費税率の異なるごとの合計額区分
        _oent8Fhyo4Kani.NFhyo4Kingaku5CKbn = _ent10Fhyo4.NFhyo4_2Kingaku5CKbn
        '5-Ｄ合計（5-Ａ＋5-Ｂ＋5-Ｃ）
        _oent8Fhyo4Kani.NFhyo4Kingaku5D = _ent10Fhyo4.NFhyo4_2Kingaku5X

        '6-Ａ
        _oent8Fhyo4Kani.NFhyo4Kingaku6A = _ent10Fhyo4.NFhyo4_2Kingaku6A
        '6-Ｂ
        _oent8Fhyo4Kani.NFhyo4Kingaku6B = _ent10Fhyo4.NFhyo4_2Kingaku6B
        '6-Ｃ
        _oent8Fhyo4Kani.NFhyo4Kingaku6C = _ent10Fhyo4.NFhyo4_2Kingaku6C
        '6-Ｄ合計（6-Ａ＋6-Ｂ＋6-Ｃ）
        _oent8Fhyo4Kani.NFhyo4Kingaku6D = _ent10Fhyo4.NFhyo4_2Kingaku6X

        '7-Ａ
        _oent8Fhyo4Kani.NFhyo4Kingaku7A = _ent10Fhyo4.NFhyo4_2Kingaku7A
        '7-Ｂ
        _oent8Fhyo4Kani.NFhyo4Kingaku7B = _ent10Fhyo4.NFhyo4_2Kingaku7B
        '7-Ｃ
        _oent8Fhyo4Kani.NFhyo4Kingaku7C = _ent10Fhyo4.NFhyo4_2Kingaku7C
        '7-Ｄ合計（7-Ａ＋7-Ｂ＋7-Ｃ）
        _oent8Fhyo4Kani.NFhyo4Kingaku7D = _ent10Fhyo4.NFhyo4_2Kingaku7X

        '8-Ａ
        _oent8Fhyo4Kani.NFhyo4Kingaku8A = _ent10Fhyo4.NFhyo4_2Kingaku8A
        '8-Ｂ
        _oent8Fhyo4Kani.NFhyo4Kingaku8B = _ent10Fhyo4.NFhyo4_2Kingaku8B
        '8-Ｃ
        _oent8Fhyo4Kani.NFhyo4Kingaku8C = _ent10Fhyo4.NFhyo4_2Kingaku8C
        '8-Ｄ合計（8-Ａ＋8-Ｂ＋8-Ｃ）
        _oent8Fhyo4Kani.NFhyo4Kingaku8D = _ent10Fhyo4.NFhyo4_2Kingaku8X

        '9-Ａ
        _oent8Fhyo4Kani.NFhyo4Kingaku9A = _ent10Fhyo4.NFhyo4_2Kingaku9A
        '9-Ｂ
        _oent8Fhyo4Kani.NFhyo4Kingaku9B = _ent10Fhyo4.NFhyo4_2Kingaku9B
        '9-Ｃ
        _oent8Fhyo4Kani.NFhyo4Kingaku9C = _ent10Fhyo4.NFhyo4_2Kingaku9C
        '9-Ｄ合計（9-Ａ＋9-Ｂ＋9-Ｃ）
        _oent8Fhyo4Kani.NFhyo4Kingaku9D = _ent10Fhyo4.NFhyo4_2Kingaku9X


        '10-Ｄ
        _oent8Fhyo4Kani.SetFhyo4Kingaku10DNull()


        '11-Ｂ
        _oent8Fhyo4Kani.NFhyo4Kingaku11B = _ent10Fhyo4.NFhyo4_2Kingaku11B
        '11-Ｂ 消費税率の異なるごとの合計額区分
        _oent8Fhyo4Kani.NFhyo4Kingaku11BKbn = _ent10Fhyo4.NFhyo4_2Kingaku11BKbn
        '11-Ｃ
        _oent8Fhyo4Kani.NFhyo4Kingaku11C = _ent10Fhyo4.NFhyo4_2Kingaku11C
        '11-Ｃ 消費税率の異なるごとの合計額区分
        _oent8Fhyo4Kani.NFhyo4Kingaku11CKbn = _ent10Fhyo4.NFhyo4_2Kingaku11CKbn
        '11-Ｄ合計（11-Ｂ＋11-Ｃ）
        _oent8Fhyo4Kani.NFhyo4Kingaku11D = _ent10Fhyo4.NFhyo4_2Kingaku11X

        '12-Ｂ
        _oent8Fhyo4Kani.NFhyo4Kingaku12B = _ent10Fhyo4.NFhyo4_2Kingaku12B
        '12-Ｂ 消費税率の異なるごとの合計額区分
        _oent8Fhyo4Kani.NFhyo4Kingaku12BKbn = _ent10Fhyo4.NFhyo4_2Kingaku12BKbn
        '12-Ｃ
        _oent8Fhyo4Kani.NFhyo4Kingaku12C = _ent10Fhyo4.NFhyo4_2Kingaku12C
        '12-Ｃ 消費税率の異なるごとの合計額区分
        _oent8Fhyo4Kani.NFhyo4Kingaku12CKbn = _ent10Fhyo4.NFhyo4_2Kingaku12CKbn
        '12-Ｄ合計（12-Ｂ＋12-Ｃ）
        _oent8Fhyo4Kani.NFhyo4Kingaku12D = _ent10Fhyo4.NFhyo4_2Kingaku12X

        '13-Ｄ※（（11-Ｄ）＋（12-Ｄ））
        _oent8Fhyo4Kani.NFhyo4Kingaku13D = _ent10Fhyo4.NFhyo4_2Kingaku13X


        '14-Ｂ
        _oent8Fhyo4Kani.NFhyo4Kingaku14B = _ent10Fhyo4.NFhyo4_2Kingaku14B
        '14-Ｃ
        _oent8Fhyo4Kani.NFhyo4Kingaku14C = _ent10Fhyo4.NFhyo4_2Kingaku14C
        '14-Ｄ合計（14-Ｂ＋14-Ｃ）
        _oent8Fhyo4Kani.NFhyo4Kingaku14D = _ent10Fhyo4.NFhyo4_2Kingaku14X

        '15-Ｂ
        _oent8Fhyo4Kani.NFhyo4Kingaku15B = _ent10Fhyo4.NFhyo4_2Kingaku15B
        '15-Ｃ
        _oent8Fhyo4Kani.NFhyo4Kingaku15C = _ent10Fhyo4.NFhyo4_2Kingaku15C
        '15-Ｄ合計（15-Ｂ＋15-Ｃ）
        _oent8Fhyo4Kani.NFhyo4Kingaku15D = _ent10Fhyo4.NFhyo4_2Kingaku15X

        '16-Ｄ
        _oent8Fhyo4Kani.SetFhyo4Kingaku16DNull()


    End Sub

#End Region

#End Region

End Class
