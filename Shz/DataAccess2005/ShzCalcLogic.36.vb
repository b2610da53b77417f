' Computes the 10% consumption-tax attachment row T_Shz10PerFhyo2_1Ippan inside the supplied
' DataSet, writes the results back into that row, and returns the same DataSet. It reads the base
' settings, the client row, the declaration row, the matching T_Shz10PerFhyo2_2Ippan row and the
' T05x tables. Each line is kept as X, D, E and F columns: X is mostly copied from the Fhyo2_2
' row, D and E are derived here, and F is X + D + E. The tax block runs only while the shared
' isF2SecondCalc flag is already true, and the method sets that flag at the end, so a first call
' computes only the sales totals and the ratio. Overflow limits are applied last.
Option Explicit On
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

Imports System.Data.SqlClient
Imports visClass = Jalnorex.Ixvorio.Shz.Data2005.ShzVisibleFieldClass

Partial Public Class ShzCalcLogic


#Region "消費税計算確定処理（プレビュー作成時にも呼ばれる）"

    '****************************************
    '消費税10%計算確定処理（第二表５種一般、１の付表計算部分）
    '****************************************
    Public Function Shz10PerFuhyo21Ippan(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Without the target table the DataSet is returned untouched. Every other table read below
        ' is indexed by name with Rows(0) and no check, so each must exist and hold at least one
        ' row. Only row 0 of any table is read or written.
        If Not ds.Tables.Contains("T_Shz10PerFhyo2_1Ippan") Then Return ds

        ' All writes in the With block go to this row, so later steps see the values written by
        ' earlier ones.
        Dim dr As DataRow = ds.Tables("T_Shz10PerFhyo2_1Ippan").Rows(0)

        Dim drM_CmmKomonsakiInfo As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        Dim dr_Base As DataRow = ds.Tables("T_ShzBase").Rows(0)
        Dim dr_Fhyo11 As DataRow = ds.Tables("T_Shz10PerShinkokushoIppan").Rows(0)

        Dim dr_F2_2 As DataRow = ds.Tables("T_Shz10PerFhyo2_2Ippan").Rows(0)
        Dim drT05X03x As DataRow = ds.Tables("T_Shz10PerT05x03x").Rows(0)

        ' Assigned and read only inside the isF2SecondCalc block.
        Dim OPTION05 As String

        '★1ページ目
        With dr

            ''１の付表計算部分
            '個人の場合、課税売上高の可算
            If ShzNullReplace.NBool(drM_CmmKomonsakiInfo("HojinKojinKbn")) AndAlso
                    ds.Tables.Contains("T_Shz10PerKazeiUriage") AndAlso ds.Tables.Contains("T_Shz10PerKazeiShiire") Then

                ' Runs only when the HojinKojinKbn flag is true and both KazeiUriage and
                ' KazeiShiire tables exist. The T05x01x and T05x02x rows are still read unchecked.
                Dim drKazeiUriage As DataRow = ds.Tables("T_Shz10PerKazeiUriage").Rows(0)
                Dim drKazeiShiire As DataRow = ds.Tables("T_Shz10PerKazeiShiire").Rows(0)
                Dim drT05X01X As DataRow = ds.Tables("T_Shz10PerT05x01x").Rows(0)
                Dim drT05X02X As DataRow = ds.Tables("T_Shz10PerT05x02x").Rows(0)

                'ｂ（Ｆ２－１２）　売上と仕入の差額
                If Not ShzNullReplace.NBool(.Item("Fhyo2_1Kingaku1DKbn")) Then
                    ' The source is picked in priority order: KeigenTokurei5_1Kbn takes Kingaku10,
                    ' else 5_2 takes Kingaku12, else the KazeiUriage row. This happens only while
                    ' Fhyo2_1Kingaku1DKbn is false; otherwise the stored 1D is kept.
                    If ShzNullReplace.NBool(dr_Base("KeigenTokurei5_1Kbn")) Then
                        .Item("Fhyo2_1Kingaku1D") = ShzNullReplace.NDec(drT05X01X("Kingaku10"))
                    ElseIf ShzNullReplace.NBool(dr_Base("KeigenTokurei5_2Kbn")) Then
                        .Item("Fhyo2_1Kingaku1D") = ShzNullReplace.NDec(drT05X02X("Kingaku12"))
                    Else
                        .Item("Fhyo2_1Kingaku1D") = ShzNullReplace.NDec(drKazeiUriage("KazeiUriageKingaku12"))
                    End If

                End If

                'ｃ（Ｆ２－１３）　売上と仕入の差額
                If Not ShzNullReplace.NBool(.Item("Fhyo2_1Kingaku1EKbn")) Then
                    ' Same priority as 1D, using Kingaku11, Kingaku13 or KazeiUriageKingaku13, and
                    ' skipped when 1EKbn is set.
                    If ShzNullReplace.NBool(dr_Base("KeigenTokurei5_1Kbn")) Then
                        .Item("Fhyo2_1Kingaku1E") = ShzNullReplace.NDec(drT05X01X("Kingaku11"))
                    ElseIf ShzNullReplace.NBool(dr_Base("KeigenTokurei5_2Kbn")) Then
                        .Item("Fhyo2_1Kingaku1E") = ShzNullReplace.NDec(drT05X02X("Kingaku13"))
                    Else
                        .Item("Fhyo2_1Kingaku1E") = ShzNullReplace.NDec(drKazeiUriage("KazeiUriageKingaku13"))
                    End If

                End If

                'o（Ｆ２－１),(Ｆ２－２８）　仕入のうち売上と共通する金額の
                If Not ShzNullReplace.NBool(.Item("Fhyo2_1Kingaku9DKbn")) Then
                    ' 9D and 9E set here feed 9F and, through 10D and 10E, the later tax lines.
                    .Item("Fhyo2_1Kingaku9D") = ShzNullReplace.NDec(drKazeiShiire("KazeiShiireZeikomi12"))
                End If

                'p（Ｆ２－１),(Ｆ２－２９）　仕入のうち売上と共通する金額の
                If Not ShzNullReplace.NBool(.Item("Fhyo2_1Kingaku9EKbn")) Then
                    .Item("Fhyo2_1Kingaku9E") = ShzNullReplace.NDec(drKazeiShiire("KazeiShiireZeikomi13"))
                End If

            End If

            '■課税売上高の計算
            'ｍ（Ｆ２－１,(Ｆ２－１１）　対価の返還等の金額
            .Item("Fhyo2_1Kingaku1X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku1X"))

            'ｌ（Ｃ×1.0+Ｄ+Ｅ）　課税売上高　 必須項目
            .Item("Fhyo2_1Kingaku1F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku1X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku1D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku1E"))
            'ｍ（Ｌ－Ｍ）　課税売上割合の計算の基となる売上高
            .Item("Fhyo2_1Kingaku4F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku1F")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku2F")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku3F"))
            ' 1F is 1X (copied from Fhyo2_2) + 1D + 1E, and 4F adds the stored 2F and 3F to it. A
            ' negative 4F is clamped to 0. For example, 1F = 500, 2F = 0 and 3F = -700 gives -200,
            ' which becomes 0.
            If ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku4F")) < 0 Then
                .Item("Fhyo2_1Kingaku4F") = 0            '－の場合は計算しない
            End If
            'ｎ（Ｌ＋Ｖ＋Ｗ）　課税売上割合を計算する場合の，総売上高
            .Item("Fhyo2_1Kingaku5F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku4F"))
            'ｏ（Ｏ＋Ｒ）　非課税売上高
            .Item("Fhyo2_1Kingaku7F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku5F")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku6F"))
            ' 5F is a plain copy of 4F, so 7F = 4F + 6F. 7F can be 0 while 4F is not, when 6F
            ' offsets 4F exactly. A negative 7F is also clamped to 0.
            If ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku7F")) < 0 Then
                .Item("Fhyo2_1Kingaku7F") = 0            '－の場合は計算しない
            End If

            ' 課税売上割合の計算式を変更
            If Not ShzNullReplace.NBool(.Item("KazeiUriageRateKbn")) Then
                ' A zero 7F is handled before dividing, so there is no division by zero. It gives
                ' 0 when 4F is also 0, otherwise 100. For example, 4F = 800 and 7F = 1000 gives
                ' 800 / 1000 * 100 = 80 before RoundDown to 2 places and RoundFrom0To100. When
                ' KazeiUriageRateKbn is true, the stored rate is kept.
                If ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku7F")) = 0 Then
                    If ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku4F")) = 0 Then
                        .Item("KazeiUriageRate") = 0
                    Else
                        .Item("KazeiUriageRate") = 100
                    End If
                Else
                    .Item("KazeiUriageRate") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku4F")) / ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku7F")) * 100
                    .Item("KazeiUriageRate") = RoundFrom0To100(Math.RoundDown(ShzNullReplace.NDec(.Item("KazeiUriageRate")), 2))
                End If
            End If

            '３種類の合算計算後でないとこの時点での計算は適切でない
            '（但し、課税売上割合の計算はどのタイミングでも正しく計算できる）
            If isF2SecondCalc Then

                'ａ（Ｊ）　課税売上に係る消費税額
                .Item("Fhyo2_1Kingaku9X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku9X"))
                ' 9F sums the Fhyo2_2 amount with the 9D and 9E values left by the personal-client
                ' branch or already stored.
                .Item("Fhyo2_1Kingaku9F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku9X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku9D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku9E"))

                'ｑ（Ｚ×78/110）（Ｆ２－１，（２９），（５５））　返還等対価に係る税額　
                .Item("Fhyo2_1Kingaku10X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku10X"))
                If Not ShzNullReplace.NBool(.Item("Fhyo2_1Kingaku10DKbn")) Then
                    ' For example, 9D = 10800 gives 10800 * 6.24 / 108 = 624 before RoundDown to 0
                    ' places. It is skipped when 10DKbn is set.
                    .Item("Fhyo2_1Kingaku10D") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku9D")) * 6.24D / 108, 0)
                End If
                If Not ShzNullReplace.NBool(.Item("Fhyo2_1Kingaku10EKbn")) Then
                    ' For example, 9E = 11000 gives 11000 * 7.8 / 110 = 780.
                    .Item("Fhyo2_1Kingaku10E") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku9E")) * 7.8D / 110, 0)
                End If
                .Item("Fhyo2_1Kingaku10F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku10X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku10D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku10E"))

                'ｒ（Ｆ２－１，（５６））　貸倒れに係る消費税額
                .Item("Fhyo2_1Kingaku11X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku11X"))
                ' This line has no D column, so 11F is 11X + 11E.
                .Item("Fhyo2_1Kingaku11F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku11X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku11E"))

                'ｖ（Ｊ＋Ｑ＋Ｒ）　控除売上税額の合計額
                .Item("Fhyo2_1Kingaku12X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku12X"))
                If Not ShzNullReplace.NBool(.Item("Fhyo2_1Kingaku12EKbn")) Then
                    ' This divides by 100, not 110. For example, 11E = 1000 gives 78.
                    .Item("Fhyo2_1Kingaku12E") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku11E")) * 7.8D / 100, 0)
                End If
                .Item("Fhyo2_1Kingaku12F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku12X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku12E"))

                'ｓ（Ｆ２－２６,二十七）　控除対象仕入税額に加算される消費税額
                .Item("Fhyo2_1Kingaku13X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku13X"))
                ' 13D/13E and 14D/14E are not computed here; the stored values are summed.
                .Item("Fhyo2_1Kingaku13F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku13X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku13D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku13E"))

                '（Ｆ２－１，（３５））　返還等対価に係る税額　
                .Item("Fhyo2_1Kingaku14X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku14X"))
                .Item("Fhyo2_1Kingaku14F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku14X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku14D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku14E"))

                '（Ｆ２－１，（３７））　返還等対価に係る税額　
                .Item("Fhyo2_1Kingaku15X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku15X"))
                ' When KeigenTokurei5_3Kbn is set, 15D and 15E come straight from the T05x03x row.
                ' Otherwise 15D is 10D + 13D + 14D, and 15E also includes 12E.
                If ShzNullReplace.NBool(dr_Base("KeigenTokurei5_3Kbn")) Then
                    .Item("Fhyo2_1Kingaku15D") = ShzNullReplace.NDec(drT05X03x("Kingaku19"))
                Else
                    .Item("Fhyo2_1Kingaku15D") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku10D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku13D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku14D"))
                End If
                If ShzNullReplace.NBool(dr_Base("KeigenTokurei5_3Kbn")) Then
                    .Item("Fhyo2_1Kingaku15E") = ShzNullReplace.NDec(drT05X03x("Kingaku20"))
                Else
                    .Item("Fhyo2_1Kingaku15E") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku10E")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku12E")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku13E")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku14E"))
                End If

                .Item("Fhyo2_1Kingaku15F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku15X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku15D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku15E"))

                '５億円超判定
                Dim dac As New ShzDacCommon
                ' The result, together with the ratio, decides OPTION05. It receives the
                ' declaration kind, both period ranges, 1F and 2F.
                Dim flag5OkuOver As Boolean = dac.Check5OkuOver(userContext, ShzNullReplace.NStr(dr_Fhyo11("ShinkokushoKbn")), dr_Fhyo11("FromChukanShinkokuKikan"), dr_Fhyo11("ToChukanShinkokuKikan"),
                                 dr_Fhyo11("FromKazeiKikan"), dr_Fhyo11("ToKazeiKikan"),
                                 ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku1F")), ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku2F")), 0)

                ' 課税売上割合
                Dim taxableSalesRate As Decimal
                ' The ratio is recomputed locally instead of reading KazeiUriageRate. Only
                ' RoundFrom0To100 is applied, without the two-place RoundDown used for the stored
                ' rate. When the rate flag is set, the stored rate is used as is.
                If Not ShzNullReplace.NBool(.Item("KazeiUriageRateKbn")) Then
                    If ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku7F")) = 0 Then
                        If ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku4F")) = 0 Then
                            taxableSalesRate = 0
                        Else
                            taxableSalesRate = 100
                        End If
                    Else
                        taxableSalesRate = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku4F")) / ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku7F")) * 100
                        taxableSalesRate = RoundFrom0To100(taxableSalesRate)
                    End If
                Else
                    taxableSalesRate = ShzNullReplace.NDec(.Item("KazeiUriageRate"))
                End If

                '改正　平成23年、「消費税の簡易課税制度選択届出書」提出 会社
                If Not flag5OkuOver AndAlso taxableSalesRate >= 95 Then
                    '事業区分＝5を不可視にするため、事業区分＝０としている。
                    OPTION05 = "0"
                ElseIf ShzNullReplace.NBool(drM_CmmKomonsakiInfo("ShirekojoAnbunKbn")) = False Then
                    ' OPTION05 is chosen as follows: "0" when Check5OkuOver is false and the rate
                    ' is at least 95. Otherwise "2" when ShirekojoAnbunKbn is false. Otherwise
                    ' "1".
                    OPTION05 = "2"
                Else
                    '純通率が有れば上書きして酒納税額計算直前までいじらせる
                    OPTION05 = "1"
                    If ShzNullReplace.NDec(drM_CmmKomonsakiInfo("JunzuruWariai")) <> 0 Then
                        taxableSalesRate = ShzNullReplace.NDec(drM_CmmKomonsakiInfo("JunzuruWariai"))
                    End If
                End If

                '---- 特例計算用５ 初期化 -------------------------
                '「わからない場合」にて合計額を計算し付表へ加算して計算すると確定申告書に表示されてしまう為
                'もしくはクリアする
                If ShzNullReplace.NBool(dr_Base("KeigenTokurei5_3Kbn")) Then
                    .Item("Fhyo2_1Kingaku9D") = 0
                    .Item("Fhyo2_1Kingaku9E") = 0
                    .Item("Fhyo2_1Kingaku9F") = 0

                    .Item("Fhyo2_1Kingaku10D") = 0
                    .Item("Fhyo2_1Kingaku10E") = 0
                    .Item("Fhyo2_1Kingaku10F") = 0

                    .Item("Fhyo2_1Kingaku11E") = 0
                    .Item("Fhyo2_1Kingaku11F") = 0
                    .Item("Fhyo2_1Kingaku12E") = 0
                    .Item("Fhyo2_1Kingaku12F") = 0

                    .Item("Fhyo2_1Kingaku13D") = 0
                    .Item("Fhyo2_1Kingaku13E") = 0
                    .Item("Fhyo2_1Kingaku13F") = 0
                    .Item("Fhyo2_1Kingaku14D") = 0
                    .Item("Fhyo2_1Kingaku14E") = 0
                    .Item("Fhyo2_1Kingaku14F") = 0

                End If

                ''一種類の事業を行う事業者（事業区分あり）
                ' ここでの値の露出は不要
                .Item("Fhyo2_1Kingaku16X") = 0
                .Item("Fhyo2_1Kingaku16D") = 0
                .Item("Fhyo2_1Kingaku16E") = 0

                ''２種類以上の事業を営む事業者（事業区分あり）
                If OPTION05 <> "1" Then
                    ' For "1", 17D/17E and 18D/18E are kept, because that case reads them.
                    .Item("Fhyo2_1Kingaku17X") = 0
                    .Item("Fhyo2_1Kingaku17D") = 0
                    .Item("Fhyo2_1Kingaku17E") = 0
                    .Item("Fhyo2_1Kingaku18X") = 0
                    .Item("Fhyo2_1Kingaku18D") = 0
                    .Item("Fhyo2_1Kingaku18E") = 0
                End If

                '売上割合が95％以上100%の場合、0ではなく入力制限がかかってるだけ
                .Item("Fhyo2_1Kingaku19X") = 0
                ' These are cleared even for "1", which rebuilds 19X, 19D and 19E right away.
                .Item("Fhyo2_1Kingaku19D") = 0
                .Item("Fhyo2_1Kingaku19E") = 0
                .Item("Fhyo2_1Kingaku20X") = 0
                .Item("Fhyo2_1Kingaku20D") = 0
                .Item("Fhyo2_1Kingaku20E") = 0

                ' Any OPTION05 value other than "0", "1" or "2" matches no case. It cannot happen
                ' here, because all three branches above assign one of them.
                Select Case OPTION05

                    Case "0"
                        '上記頭文字にて項目名を変更しているので、列項目前後を置き換えている(!x+!y+!z=!x+!z+!y)
                        '一種類の事業を行う事業者（事業区分あり）
                        ' 合計額を取得する
                        .Item("Fhyo2_1Kingaku16X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku16X"))
                        .Item("Fhyo2_1Kingaku16D") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku15D"))
                        .Item("Fhyo2_1Kingaku16E") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku15E"))


                    Case "1"
                        '２種類以上の事業を営む事業者（事業区分あり）
                        '付表2_2にて確定した数値を取得する
                        .Item("Fhyo2_1Kingaku17X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku17X"))  '納税額
                        ' Only the X columns come from Fhyo2_2. 17D/17E and 18D/18E keep their
                        ' stored values.
                        .Item("Fhyo2_1Kingaku18X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku18X"))  '税額
                        .Item("Fhyo2_1Kingaku19X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku19X"))  '控除対象仕入税額


                        '貸倒れに係る消費税額
                        .Item("Fhyo2_1Kingaku19D") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku17D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku18D")) * taxableSalesRate / 100, 0)
                        .Item("Fhyo2_1Kingaku19E") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku17E")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku18E")) * taxableSalesRate / 100, 0)

                    Case "2"
                        ''一種類の事業を行う事業者（事業区分なし）
                        '付表2_2にて確定した数値を取得する
                        .Item("Fhyo2_1Kingaku20X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku20X"))
                        ' For example, 15D = 1000 at rate 80 gives 800. With the rate at 100, the
                        ' full line-15 amount passes through.
                        .Item("Fhyo2_1Kingaku20D") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku15D")) * taxableSalesRate / 100, 0)      '控除対象仕入税額
                        .Item("Fhyo2_1Kingaku20E") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku15E")) * taxableSalesRate / 100, 0)      '控除対象仕入税額

                End Select

                ' Each F total is X + D + E. The rows of unselected options add up to 0 because of
                ' the earlier reset.
                .Item("Fhyo2_1Kingaku16F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku16X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku16D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku16E"))
                .Item("Fhyo2_1Kingaku17F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku17X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku17D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku17E"))
                .Item("Fhyo2_1Kingaku18F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku18X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku18D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku18E"))
                .Item("Fhyo2_1Kingaku19F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku19X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku19D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku19E"))
                .Item("Fhyo2_1Kingaku20F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku20X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku20D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku20E"))

                '---- 特例計算用６ -------------------------
                .Item("Fhyo2_1Kingaku21X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku21X")) '価格交付金に係る消費税額等
                .Item("Fhyo2_1Kingaku21F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku21X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku21D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku21E"))
                .Item("Fhyo2_1Kingaku22X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku22X")) '特定課税仕入に係る消費税額
                .Item("Fhyo2_1Kingaku22F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku22X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku22D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku22E"))
                Dim Kingaku23D As Decimal = 0  'kazeiuriage_S12
                Dim Kingaku23E As Decimal = 0   'kazeiuriage_S13

                Select Case OPTION05
                    Case "0"
                        Kingaku23D = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku16D"))
                        Kingaku23E = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku16E"))
                    Case "1"
                        Kingaku23D = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku19D"))
                        Kingaku23E = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku19E"))
                    Case "2"
                        Kingaku23D = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku20D"))
                        Kingaku23E = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku20E"))
                End Select

                ' Like the other X columns, 23X and 24X are copied from Fhyo2_2. Only D and E are
                ' derived here.
                .Item("Fhyo2_1Kingaku23X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku23X"))  '課税仕入れ等の税額の",一種',よる控除對象仕入稅額
                .Item("Fhyo2_1Kingaku24X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku24X"))   '差引税額
                '仮受消費税額等						
                'wD    ＝Ｆ２－１用S12  ---- 特例計算用６---------
                'wE    ＝Ｆ２－１用S13
                If Not ShzNullReplace.NBool(.Item("Fhyo2_1Kingaku24DKbn")) Then
                    ' 24D is cleared unless it is flagged, so a leftover negative carry from an
                    ' earlier run cannot remain.
                    .Item("Fhyo2_1Kingaku24D") = 0
                End If
                If Not ShzNullReplace.NBool(.Item("Fhyo2_1Kingaku23DKbn")) Then
                    ' 23D is the chosen option amount + 21D + 22D. A negative sum moves into 24D
                    ' as a positive figure, and 23D becomes 0. For example, -500 + 100 + 0 = -400
                    ' gives 24D = 400 and 23D = 0. When 24DKbn is set, 23D is forced to 0 whatever
                    ' its sign.
                    .Item("Fhyo2_1Kingaku23D") = Kingaku23D +
                                                ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku21D")) +
                                                ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku22D"))
                    If Not ShzNullReplace.NBool(.Item("Fhyo2_1Kingaku24DKbn")) Then  '調整産出時の手入力マイナスは不可視項目
                        If ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku23D")) < 0 Then
                            .Item("Fhyo2_1Kingaku24D") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku23D")) * -1
                            .Item("Fhyo2_1Kingaku23D") = 0
                        End If
                    Else
                        .Item("Fhyo2_1Kingaku23D") = 0
                    End If
                End If

                ' The E column follows the same steps as D, using 23EKbn and 24EKbn.
                If Not ShzNullReplace.NBool(.Item("Fhyo2_1Kingaku24EKbn")) Then
                    .Item("Fhyo2_1Kingaku24E") = 0
                End If
                If Not ShzNullReplace.NBool(.Item("Fhyo2_1Kingaku23EKbn")) Then
                    .Item("Fhyo2_1Kingaku23E") = Kingaku23E +
                                                ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku21E")) +
                                                ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku22E"))
                    If Not ShzNullReplace.NBool(.Item("Fhyo2_1Kingaku24EKbn")) Then  '調整産出時の手入力マイナスは不可視項目
                        If ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku23E")) < 0 Then
                            .Item("Fhyo2_1Kingaku24E") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku23E")) * -1
                            .Item("Fhyo2_1Kingaku23E") = 0
                        End If
                    Else
                        .Item("Fhyo2_1Kingaku23E") = 0
                    End If
                End If

                ' The totals use the 23 and 24 values after the negative carry has been applied.
                .Item("Fhyo2_1Kingaku23F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku23X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku23D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku23E"))
                .Item("Fhyo2_1Kingaku24F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku24X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku24D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku24E"))

                .Item("Fhyo2_1Kingaku25X") = ShzNullReplace.NDec(dr_F2_2("Fhyo2_2Kingaku25X")) '中間納付額のうち還付を受けようとする消費税額等
                ' 25D/25E are not computed; the stored values are summed.
                .Item("Fhyo2_1Kingaku25F") = ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku25X")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku25D")) + ShzNullReplace.NDec(.Item("Fhyo2_1Kingaku25E"))
            End If

        End With

        ' This is set after every call, including the first, so every later call runs the tax
        ' block. Nothing in this method sets it back to false.
        isF2SecondCalc = True

        '桁あふれチェック
        ds = DatasetLimitCheck(ds, "T_Shz10PerFhyo2_1Ippan", 99999999999999D, -99999999999999D)
        ' The row is read again after DatasetLimitCheck, because that call returns the DataSet
        ' assigned to ds. The rate then gets its own narrower limits of plus or minus 999.99.
        With ds.Tables("T_Shz10PerFhyo2_1Ippan").Rows(0)
            .Item("KazeiUriageRate") = LimitCheck(.Item("KazeiUriageRate"), 999.99D, -999.99D)
        End With

        Return ds

    End Function
#End Region

End Class
