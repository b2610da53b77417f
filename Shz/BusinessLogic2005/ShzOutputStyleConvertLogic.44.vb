' Copies one consumption-tax schedule record between two parallel typed tables held in the shared
' dataResultDs dataset. It does this once for the first schedule, from the VR030 layout to the
' 10Per layout, and in both directions for the second schedule. Each method takes row 0 of the
' source table, builds a detached row of the target table and fills a dictionary of column-name
' pairs. It hands the new row, the source row, the pairs and the current user's ID to CopyRowData,
' then replaces the target table's first row with the new one and calls AcceptChanges. Most pairs
' use the same name on both sides, but item numbers from 23 upward are shifted by one between
' layouts, and some names are paired with String.Empty.
' SetVR030Fhyo2_2IppanDataFrom10PerFhyo2_2Ippan writes the very table that
' Set10PerFhyo2_2IppanDataFromVR030Fhyo2_2Ippan reads, so the result of one becomes the input of
' the other.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "クラス変数/データセット"

#End Region

#Region "申告書データ格納処理(電算計算用)"

#Region "VR030消費税申告書データ格納処理"

#Region "10%消費税申告書付表2_1データ設定(通常)"

    ''' <summary>
    ''' VR030消費税申告書付表2_1(通常)から10%消費税申告書付表2_1(通常)のデータを設定
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <remarks></remarks>
    Private Sub Set10PerFhyo2_1IppanDataFromVR030Fhyo2_1Ippan(ByVal userContext As Framework.Data.UserContextData)

        ' Only row 0 of the source table is read, and any further rows are ignored. The table must
        ' hold at least one row, or this index access throws.
        Dim oldDt As DataRow = Me.dataResultDs.ShzVR030Fhyo2_1Ippan.T_ShzVR030Fhyo2_1Ippan(0)

        ' The target table sits in the same dataResultDs as the source, so other methods of this
        ' class that read dataResultDs find the converted row there.
        Dim newDt As Shz10PerFhyo2_1IppanData.T_Shz10PerFhyo2_1IppanDataTable = dataResultDs.Shz10PerFhyo2_1Ippan.T_Shz10PerFhyo2_1Ippan
        ' The new row has the target table's schema but stays detached until the Add call below,
        ' so the table is untouched while CopyRowData fills it.
        Dim newRow As Shz10PerFhyo2_1IppanData.T_Shz10PerFhyo2_1IppanRow = newDt.NewT_Shz10PerFhyo2_1IppanRow

        ' Each entry pairs a column name of one layout with its counterpart in the other, and
        ' CopyRowData receives the entries as they stand. Dictionary.Add throws ArgumentException
        ' on a repeated key, so each left-hand name may appear only once.
        Dim tmpKeyValue As New Dictionary(Of String, String)

        ' The two ID columns are paired under identical names, as are all Kingaku items up to
        ' number 22 in this map.
        tmpKeyValue.Add("JimushoID", "JimushoID")
        tmpKeyValue.Add("NaibuID", "NaibuID")
        tmpKeyValue.Add("Fhyo2_1Kingaku1X", "Fhyo2_1Kingaku1X")
        tmpKeyValue.Add("Fhyo2_1Kingaku1D", "Fhyo2_1Kingaku1D")
        tmpKeyValue.Add("Fhyo2_1Kingaku1DKbn", "Fhyo2_1Kingaku1DKbn")
        tmpKeyValue.Add("Fhyo2_1Kingaku1E", "Fhyo2_1Kingaku1E")
        tmpKeyValue.Add("Fhyo2_1Kingaku1EKbn", "Fhyo2_1Kingaku1EKbn")
        tmpKeyValue.Add("Fhyo2_1Kingaku1F", "Fhyo2_1Kingaku1F")
        tmpKeyValue.Add("Fhyo2_1Kingaku2F", "Fhyo2_1Kingaku2F")
        tmpKeyValue.Add("Fhyo2_1Kingaku3F", "Fhyo2_1Kingaku3F")
        tmpKeyValue.Add("Fhyo2_1Kingaku4F", "Fhyo2_1Kingaku4F")
        tmpKeyValue.Add("Fhyo2_1Kingaku5F", "Fhyo2_1Kingaku5F")
        tmpKeyValue.Add("Fhyo2_1Kingaku6F", "Fhyo2_1Kingaku6F")
        tmpKeyValue.Add("Fhyo2_1Kingaku7F", "Fhyo2_1Kingaku7F")
        ' In this first-schedule map the rate and its Kbn column are both paired by name. The
        ' second-schedule maps treat KazeiUriageRateKbn differently.
        tmpKeyValue.Add("KazeiUriageRate", "KazeiUriageRate")
        tmpKeyValue.Add("KazeiUriageRateKbn", "KazeiUriageRateKbn")
        tmpKeyValue.Add("Fhyo2_1Kingaku9X", "Fhyo2_1Kingaku9X")
        tmpKeyValue.Add("Fhyo2_1Kingaku9D", "Fhyo2_1Kingaku9D")
        tmpKeyValue.Add("Fhyo2_1Kingaku9DKbn", "Fhyo2_1Kingaku9DKbn")
        tmpKeyValue.Add("Fhyo2_1Kingaku9E", "Fhyo2_1Kingaku9E")
        tmpKeyValue.Add("Fhyo2_1Kingaku9EKbn", "Fhyo2_1Kingaku9EKbn")
        tmpKeyValue.Add("Fhyo2_1Kingaku9F", "Fhyo2_1Kingaku9F")
        tmpKeyValue.Add("Fhyo2_1Kingaku10X", "Fhyo2_1Kingaku10X")
        tmpKeyValue.Add("Fhyo2_1Kingaku10D", "Fhyo2_1Kingaku10D")
        tmpKeyValue.Add("Fhyo2_1Kingaku10DKbn", "Fhyo2_1Kingaku10DKbn")
        tmpKeyValue.Add("Fhyo2_1Kingaku10E", "Fhyo2_1Kingaku10E")
        tmpKeyValue.Add("Fhyo2_1Kingaku10EKbn", "Fhyo2_1Kingaku10EKbn")
        tmpKeyValue.Add("Fhyo2_1Kingaku10F", "Fhyo2_1Kingaku10F")
        tmpKeyValue.Add("Fhyo2_1Kingaku11X", "Fhyo2_1Kingaku11X")
        tmpKeyValue.Add("Fhyo2_1Kingaku11E", "Fhyo2_1Kingaku11E")
        tmpKeyValue.Add("Fhyo2_1Kingaku11F", "Fhyo2_1Kingaku11F")
        tmpKeyValue.Add("Fhyo2_1Kingaku12X", "Fhyo2_1Kingaku12X")
        tmpKeyValue.Add("Fhyo2_1Kingaku12E", "Fhyo2_1Kingaku12E")
        tmpKeyValue.Add("Fhyo2_1Kingaku12EKbn", "Fhyo2_1Kingaku12EKbn")
        tmpKeyValue.Add("Fhyo2_1Kingaku12F", "Fhyo2_1Kingaku12F")
        tmpKeyValue.Add("Fhyo2_1Kingaku13X", "Fhyo2_1Kingaku13X")
        tmpKeyValue.Add("Fhyo2_1Kingaku13D", "Fhyo2_1Kingaku13D")
        tmpKeyValue.Add("Fhyo2_1Kingaku13E", "Fhyo2_1Kingaku13E")
        tmpKeyValue.Add("Fhyo2_1Kingaku13F", "Fhyo2_1Kingaku13F")
        tmpKeyValue.Add("Fhyo2_1Kingaku14X", "Fhyo2_1Kingaku14X")
        tmpKeyValue.Add("Fhyo2_1Kingaku14D", "Fhyo2_1Kingaku14D")
        tmpKeyValue.Add("Fhyo2_1Kingaku14E", "Fhyo2_1Kingaku14E")
        tmpKeyValue.Add("Fhyo2_1Kingaku14F", "Fhyo2_1Kingaku14F")
        tmpKeyValue.Add("Fhyo2_1Kingaku15X", "Fhyo2_1Kingaku15X")
        tmpKeyValue.Add("Fhyo2_1Kingaku15D", "Fhyo2_1Kingaku15D")
        tmpKeyValue.Add("Fhyo2_1Kingaku15E", "Fhyo2_1Kingaku15E")
        tmpKeyValue.Add("Fhyo2_1Kingaku15F", "Fhyo2_1Kingaku15F")
        tmpKeyValue.Add("Fhyo2_1Kingaku16X", "Fhyo2_1Kingaku16X")
        tmpKeyValue.Add("Fhyo2_1Kingaku16D", "Fhyo2_1Kingaku16D")
        tmpKeyValue.Add("Fhyo2_1Kingaku16E", "Fhyo2_1Kingaku16E")
        tmpKeyValue.Add("Fhyo2_1Kingaku16F", "Fhyo2_1Kingaku16F")
        tmpKeyValue.Add("Fhyo2_1Kingaku17X", "Fhyo2_1Kingaku17X")
        tmpKeyValue.Add("Fhyo2_1Kingaku17D", "Fhyo2_1Kingaku17D")
        tmpKeyValue.Add("Fhyo2_1Kingaku17E", "Fhyo2_1Kingaku17E")
        tmpKeyValue.Add("Fhyo2_1Kingaku17F", "Fhyo2_1Kingaku17F")
        tmpKeyValue.Add("Fhyo2_1Kingaku18X", "Fhyo2_1Kingaku18X")
        tmpKeyValue.Add("Fhyo2_1Kingaku18D", "Fhyo2_1Kingaku18D")
        tmpKeyValue.Add("Fhyo2_1Kingaku18E", "Fhyo2_1Kingaku18E")
        tmpKeyValue.Add("Fhyo2_1Kingaku18F", "Fhyo2_1Kingaku18F")
        tmpKeyValue.Add("Fhyo2_1Kingaku19X", "Fhyo2_1Kingaku19X")
        tmpKeyValue.Add("Fhyo2_1Kingaku19D", "Fhyo2_1Kingaku19D")
        tmpKeyValue.Add("Fhyo2_1Kingaku19E", "Fhyo2_1Kingaku19E")
        tmpKeyValue.Add("Fhyo2_1Kingaku19F", "Fhyo2_1Kingaku19F")
        tmpKeyValue.Add("Fhyo2_1Kingaku20X", "Fhyo2_1Kingaku20X")
        tmpKeyValue.Add("Fhyo2_1Kingaku20D", "Fhyo2_1Kingaku20D")
        tmpKeyValue.Add("Fhyo2_1Kingaku20E", "Fhyo2_1Kingaku20E")
        tmpKeyValue.Add("Fhyo2_1Kingaku20F", "Fhyo2_1Kingaku20F")
        tmpKeyValue.Add("Fhyo2_1Kingaku21X", "Fhyo2_1Kingaku21X")
        tmpKeyValue.Add("Fhyo2_1Kingaku21D", "Fhyo2_1Kingaku21D")
        tmpKeyValue.Add("Fhyo2_1Kingaku21E", "Fhyo2_1Kingaku21E")
        tmpKeyValue.Add("Fhyo2_1Kingaku21F", "Fhyo2_1Kingaku21F")
        tmpKeyValue.Add("Fhyo2_1Kingaku22X", "Fhyo2_1Kingaku22X")
        tmpKeyValue.Add("Fhyo2_1Kingaku22D", "Fhyo2_1Kingaku22D")
        tmpKeyValue.Add("Fhyo2_1Kingaku22E", "Fhyo2_1Kingaku22E")
        tmpKeyValue.Add("Fhyo2_1Kingaku22F", "Fhyo2_1Kingaku22F")
        ' From here the pairing shifts by one: Kingaku23 names pair with Kingaku24 names, 24 with
        ' 25 and 25 with 26, Kbn columns included. A name such as Fhyo2_1Kingaku24X therefore
        ' appears on both sides with different partners, so check which numbering a new entry
        ' follows.
        tmpKeyValue.Add("Fhyo2_1Kingaku23X", "Fhyo2_1Kingaku24X")
        tmpKeyValue.Add("Fhyo2_1Kingaku23D", "Fhyo2_1Kingaku24D")
        tmpKeyValue.Add("Fhyo2_1Kingaku23DKbn", "Fhyo2_1Kingaku24DKbn")
        tmpKeyValue.Add("Fhyo2_1Kingaku23E", "Fhyo2_1Kingaku24E")
        tmpKeyValue.Add("Fhyo2_1Kingaku23EKbn", "Fhyo2_1Kingaku24EKbn")
        tmpKeyValue.Add("Fhyo2_1Kingaku23F", "Fhyo2_1Kingaku24F")
        ' This is the second shifted group. For example, key Fhyo2_1Kingaku24D pairs with value
        ' Fhyo2_1Kingaku25D, not with its own name.
        tmpKeyValue.Add("Fhyo2_1Kingaku24X", "Fhyo2_1Kingaku25X")
        tmpKeyValue.Add("Fhyo2_1Kingaku24D", "Fhyo2_1Kingaku25D")
        tmpKeyValue.Add("Fhyo2_1Kingaku24DKbn", "Fhyo2_1Kingaku25DKbn")
        tmpKeyValue.Add("Fhyo2_1Kingaku24E", "Fhyo2_1Kingaku25E")
        tmpKeyValue.Add("Fhyo2_1Kingaku24EKbn", "Fhyo2_1Kingaku25EKbn")
        tmpKeyValue.Add("Fhyo2_1Kingaku24F", "Fhyo2_1Kingaku25F")
        ' This is the last shifted group. Across the whole map no key uses the number 26 and no
        ' value uses the number 23.
        tmpKeyValue.Add("Fhyo2_1Kingaku25X", "Fhyo2_1Kingaku26X")
        tmpKeyValue.Add("Fhyo2_1Kingaku25D", "Fhyo2_1Kingaku26D")
        tmpKeyValue.Add("Fhyo2_1Kingaku25E", "Fhyo2_1Kingaku26E")
        tmpKeyValue.Add("Fhyo2_1Kingaku25F", "Fhyo2_1Kingaku26F")

        ' All column values are set inside CopyRowData, from the target row, the source row, the
        ' pair table and the user's ID. This method itself assigns no column.
        CopyRowData(newRow, oldDt, tmpKeyValue, userContext.User.UserID)

        'データがあるなら、削除する
        If 0 < newDt.Rows.Count Then
            ' Only the first existing row is removed. The table ends with a single row if it held
            ' zero or one row before; with two or more rows the extras stay and the new row is
            ' appended after them. RemoveAt detaches the row outright rather than marking it
            ' Deleted.
            newDt.Rows.RemoveAt(0)
        End If

        ' The row is attached only after CopyRowData has filled it, so the table never exposes a
        ' half-copied row.
        newDt.AddT_Shz10PerFhyo2_1IppanRow(newRow)
        ' Commits the added row so its RowState becomes Unchanged. Since RemoveAt removed the old
        ' row outright, no Deleted row is left behind and GetChanges reports nothing from this
        ' conversion.
        newDt.AcceptChanges()

    End Sub
#End Region
#End Region

#Region "消費税及び地方消費税の確定申告書付表2_2【経過措置対象課税資産の譲渡等がある場合の税額控除に係る経過措置の適用を受ける場合の控除税額の計算書】"

#Region "VR030消費税申告書付表2_2データ設定(通常)"

    ''' <summary>
    ''' VR030消費税申告書付表2_2(通常)に必要なデータを再設定
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <remarks></remarks>
    Private Sub SetVR030Fhyo2_2IppanDataFrom10PerFhyo2_2Ippan(ByVal userContext As Framework.Data.UserContextData)

        ' This is the reverse direction for the second schedule: row 0 of the 10Per table is the
        ' source here and must exist.
        Dim oldDt As DataRow = Me.dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0)

        ' This is the VR030 table that Set10PerFhyo2_2IppanDataFromVR030Fhyo2_2Ippan takes its
        ' source row from.
        Dim newDt As ShzVR030Fhyo2_2IppanData.T_ShzVR030Fhyo2_2IppanDataTable = dataResultDs.ShzVR030Fhyo2_2Ippan.T_ShzVR030Fhyo2_2Ippan
        Dim newRow As ShzVR030Fhyo2_2IppanData.T_ShzVR030Fhyo2_2IppanRow = newDt.NewT_ShzVR030Fhyo2_2IppanRow

        ' Unlike the map in the other direction, this one has no entry for the Kbn columns of
        ' items 1A, 1B, 9A and 9B, none for KazeiUriageRateKbn, and none for the Kbn columns of
        ' the 26 group.
        Dim tmpKeyValue As New Dictionary(Of String, String)

        ' The ID columns and items up to number 22 are paired under identical names, the same as
        ' in the other direction.
        tmpKeyValue.Add("JimushoID", "JimushoID")
        tmpKeyValue.Add("NaibuID", "NaibuID")
        tmpKeyValue.Add("Fhyo2_2Kingaku1A", "Fhyo2_2Kingaku1A") '軽課税率6.24％適用分　消費税額③
        tmpKeyValue.Add("Fhyo2_2Kingaku1B", "Fhyo2_2Kingaku1B") '軽課税率6.24％適用分　控除対象仕入れ税額④
        tmpKeyValue.Add("Fhyo2_2Kingaku1C", "Fhyo2_2Kingaku1C") '軽課税率6.24％適用分　控除税額
        tmpKeyValue.Add("Fhyo2_2Kingaku1CKbn", "Fhyo2_2Kingaku1CKbn") '軽課税率6.24％適用分　控除税額　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku1X", "Fhyo2_2Kingaku1X") '軽課税率6.24％適用分　控除税額小計
        tmpKeyValue.Add("Fhyo2_2Kingaku4X", "Fhyo2_2Kingaku4X") '4%適用分　控除税額小計
        tmpKeyValue.Add("Fhyo2_2Kingaku7X", "Fhyo2_2Kingaku7X") '17%適用分　控除税額小計
        tmpKeyValue.Add("KazeiUriageRate", "KazeiUriageRate") '⑰ 課税売上割合（経過措置対象課税仕入れのある課税売上げがある場合）
        tmpKeyValue.Add("Fhyo2_2Kingaku9A", "Fhyo2_2Kingaku9A") '4%　経過措置を適用する課税仕入れ等の税額
        tmpKeyValue.Add("Fhyo2_2Kingaku9B", "Fhyo2_2Kingaku9B") '軽減税率6.24%　経過措置を適用する課税仕入れ等の税額
        tmpKeyValue.Add("Fhyo2_2Kingaku9C", "Fhyo2_2Kingaku9C") '⑨ 経過控除対象仕入税額（地方消費税の額を含む）
        tmpKeyValue.Add("Fhyo2_2Kingaku9CKbn", "Fhyo2_2Kingaku9CKbn") '⑨ 経過控除対象仕入税額　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku9X", "Fhyo2_2Kingaku9X")  '⑨ 経過控除対象仕入税額　計（（A）＋（B）＋（C））
        tmpKeyValue.Add("Fhyo2_2Kingaku10A", "Fhyo2_2Kingaku10A") '4%適用分　⑩ 課税標準額に対する消費税額（イ）
        tmpKeyValue.Add("Fhyo2_2Kingaku10AKbn", "Fhyo2_2Kingaku10AKbn") '4%適用分　⑩ 課税標準額に対する消費税額（イ）　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku10B", "Fhyo2_2Kingaku10B") '軽減税率6.24%　⑩ 課税標準額に対する消費税額(イ-2)
        tmpKeyValue.Add("Fhyo2_2Kingaku10BKbn", "Fhyo2_2Kingaku10BKbn") '軽減税率6.24%　⑩ 課税標準額に対する消費税額(イ-2)　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku10C", "Fhyo2_2Kingaku10C") '17%適用分　⑩ 課税標準額に対する消費税額(ロ)
        tmpKeyValue.Add("Fhyo2_2Kingaku10CKbn", "Fhyo2_2Kingaku10CKbn") '17%適用分　⑩ 課税標準額に対する消費税額(ロ)　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku10X", "Fhyo2_2Kingaku10X") '⑩ 課税標準額に対する消費税額(A)計((4%適用分（イ）＋軽減税率6.24%（イ-2）＋17%適用分（ロ）)
        tmpKeyValue.Add("Fhyo2_2Kingaku11C", "Fhyo2_2Kingaku11C") '17%適用分　⑪ 貸倒れに係る消費税額(ロ)
        tmpKeyValue.Add("Fhyo2_2Kingaku11X", "Fhyo2_2Kingaku11X") '⑪ 貸倒れに係る消費税額(B)計((4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku12C", "Fhyo2_2Kingaku12C") '17%適用分　⑫ 控除過大調整税額(ロ)
        tmpKeyValue.Add("Fhyo2_2Kingaku12CKbn", "Fhyo2_2Kingaku12CKbn") '17%適用分　⑫ 控除過大調整税額(ロ)　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku12X", "Fhyo2_2Kingaku12X") '⑫ 控除過大調整税額(C)計((4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku13C", "Fhyo2_2Kingaku13C") '17%適用分　⑬ 控除対象返還等対応税額(ロ)
        tmpKeyValue.Add("Fhyo2_2Kingaku13X", "Fhyo2_2Kingaku13X") '⑬ 控除対象返還等対応税額(D)計((4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku14A", "Fhyo2_2Kingaku14A") '4%適用分　A-(A+B+C)+D（プラスの場合）
        tmpKeyValue.Add("Fhyo2_2Kingaku14B", "Fhyo2_2Kingaku14B") '軽減税率6.24%　A-(A+B+C)+D（プラスの場合）
        tmpKeyValue.Add("Fhyo2_2Kingaku14C", "Fhyo2_2Kingaku14C") '17%適用分　A-(A+B+C)+D（プラスの場合）
        tmpKeyValue.Add("Fhyo2_2Kingaku14X", "Fhyo2_2Kingaku14X") '⑭控除不足還付税額(E)計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku15A", "Fhyo2_2Kingaku15A") '4%適用分　⑮ 控除税額(マイナスの場合）
        tmpKeyValue.Add("Fhyo2_2Kingaku15B", "Fhyo2_2Kingaku15B") '軽減税率6.24%　⑮ 控除税額(マイナスの場合）
        tmpKeyValue.Add("Fhyo2_2Kingaku15C", "Fhyo2_2Kingaku15C") '17%適用分　⑮ 控除税額(マイナスの場合）
        tmpKeyValue.Add("Fhyo2_2Kingaku15X", "Fhyo2_2Kingaku15X") '⑮ 控除税額(マイナスの場合）計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku16A", "Fhyo2_2Kingaku16A") '4%適用分　差引税額
        tmpKeyValue.Add("Fhyo2_2Kingaku16B", "Fhyo2_2Kingaku16B") '軽減税率6.24%　差引税額
        tmpKeyValue.Add("Fhyo2_2Kingaku16C", "Fhyo2_2Kingaku16C") '17%適用分　差引税額
        tmpKeyValue.Add("Fhyo2_2Kingaku16X", "Fhyo2_2Kingaku16X") '差引税額計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku17A", "Fhyo2_2Kingaku17A") '4%適用分　中間納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku17B", "Fhyo2_2Kingaku17B") '軽減税率6.24%　中間納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku17C", "Fhyo2_2Kingaku17C") '17%適用分　中間納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku17X", "Fhyo2_2Kingaku17X") '中間納付額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku18A", "Fhyo2_2Kingaku18A") '4%適用分　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku18B", "Fhyo2_2Kingaku18B") '軽減税率6.24%　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku18C", "Fhyo2_2Kingaku18C") '17%適用分　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku18X", "Fhyo2_2Kingaku18X") '納付税額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku19A", "Fhyo2_2Kingaku19A") '4%適用分　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku19B", "Fhyo2_2Kingaku19B") '軽減税率6.24%　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku19C", "Fhyo2_2Kingaku19C") '17%適用分　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku19X", "Fhyo2_2Kingaku19X") '中間納付額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）
        tmpKeyValue.Add("Fhyo2_2Kingaku20A", "Fhyo2_2Kingaku20A") '4%適用分　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku20B", "Fhyo2_2Kingaku20B") '軽減税率6.24%　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku20C", "Fhyo2_2Kingaku20C") '17%適用分　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku20X", "Fhyo2_2Kingaku20X") '納付税額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）
        tmpKeyValue.Add("Fhyo2_2Kingaku21A", "Fhyo2_2Kingaku21A") '4%適用分　差引納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku21B", "Fhyo2_2Kingaku21B") '軽減税率6.24%　差引納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku21C", "Fhyo2_2Kingaku21C") '17%適用分　差引納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku21X", "Fhyo2_2Kingaku21X") '差引納付税額計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）
        tmpKeyValue.Add("Fhyo2_2Kingaku22A", "Fhyo2_2Kingaku22A") '4%適用分　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku22B", "Fhyo2_2Kingaku22B") '軽減税率6.24%　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku22C", "Fhyo2_2Kingaku22C") '17%適用分　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku22X", "Fhyo2_2Kingaku22X") '中間納付出額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）
        ' The four Kingaku23 names are paired with String.Empty instead of a column name. The
        ' shifted entries below take over the numbers 23 to 25 on the value side.
        tmpKeyValue.Add("Fhyo2_2Kingaku23A", String.Empty) '4%適用分　還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku23B", String.Empty) '軽減税率6.24%　還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku23C", String.Empty) '17%適用分　還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku23X", String.Empty) '還付税額計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）
        ' Shift by one: Kingaku24 names pair with Kingaku23 names, 25 with 24 and 26 with 25. This
        ' is the inverse of the shifted pairs in Set10PerFhyo2_2IppanDataFromVR030Fhyo2_2Ippan.
        ' For example, Fhyo2_2Kingaku24A pairs with Fhyo2_2Kingaku23A here and 23A with 24A there,
        ' so change both maps together.
        tmpKeyValue.Add("Fhyo2_2Kingaku24A", "Fhyo2_2Kingaku23A") '4%適用分　中間納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku24AKbn", "Fhyo2_2Kingaku23AKbn") '4%適用分　中間納付税額　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku24B", "Fhyo2_2Kingaku23B") '軽減税率6.24%　中間納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku24BKbn", "Fhyo2_2Kingaku23BKbn") '軽減税率6.24%　中間納付税額　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku24C", "Fhyo2_2Kingaku23C") '17%適用分　中間納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku24CKbn", "Fhyo2_2Kingaku23CKbn") '17%適用分　中間納付税額　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku24X", "Fhyo2_2Kingaku23X") '中間納付出額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）
        ' Kingaku25 names pair with Kingaku24 names, Kbn columns included. For example,
        ' Fhyo2_2Kingaku25BKbn pairs with Fhyo2_2Kingaku24BKbn.
        tmpKeyValue.Add("Fhyo2_2Kingaku25A", "Fhyo2_2Kingaku24A") '4%適用分　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku25AKbn", "Fhyo2_2Kingaku24AKbn") '4%適用分　納付税額　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku25B", "Fhyo2_2Kingaku24B") '軽減税率6.24%　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku25BKbn", "Fhyo2_2Kingaku24BKbn") '軽減税率6.24%　納付税額　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku25C", "Fhyo2_2Kingaku24C") '17%適用分　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku25CKbn", "Fhyo2_2Kingaku24CKbn") '17%適用分　納付税額　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku25X", "Fhyo2_2Kingaku24X") '納付税額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）
        ' The 26 group carries no Kbn pairs, matching the 25 group of the other map, which also
        ' lacks Kbn entries.
        tmpKeyValue.Add("Fhyo2_2Kingaku26A", "Fhyo2_2Kingaku25A") '4%適用分　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku26B", "Fhyo2_2Kingaku25B") '軽減税率6.24%　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku26C", "Fhyo2_2Kingaku25C") '17%適用分　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku26X", "Fhyo2_2Kingaku25X") '中間納付出額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）

        ' This is the same copy call as in the other two methods. The three methods differ only in
        ' source table, target table and pair table.
        CopyRowData(newRow, oldDt, tmpKeyValue, userContext.User.UserID)

        'データがあるなら、削除する
        If 0 < newDt.Rows.Count Then
            ' Removes only the first existing row, so any extra rows would remain next to the new
            ' one.
            newDt.Rows.RemoveAt(0)
        End If

        ' Attached only after it is fully filled, as in the other methods.
        newDt.AddT_ShzVR030Fhyo2_2IppanRow(newRow)
        ' Leaves the new row Unchanged, so the replacement is not reported as a pending change.
        newDt.AcceptChanges()

    End Sub
#End Region
#End Region

#Region "消費税及び地方消費税の確定申告書付表2_2【経過措置対象課税資産の譲渡等がある場合の税額控除に係る経過措置の適用を受ける場合の控除税額の計算書】"

#Region "10%消費税申告書付表2_2データ設定(通常)"

    ''' <summary>
    ''' 10%消費税申告書付表2_2(通常)に必要なデータを再設定
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <remarks></remarks>
    Private Sub Set10PerFhyo2_2IppanDataFromVR030Fhyo2_2Ippan(ByVal userContext As Framework.Data.UserContextData)

        ' Row 0 of the VR030 table is the source. This is the same table that
        ' SetVR030Fhyo2_2IppanDataFrom10PerFhyo2_2Ippan writes, and it must hold at least one row.
        Dim oldDt As DataRow = Me.dataResultDs.ShzVR030Fhyo2_2Ippan.T_ShzVR030Fhyo2_2Ippan(0)

        ' The target is the 10Per table that SetVR030Fhyo2_2IppanDataFrom10PerFhyo2_2Ippan reads
        ' from, so running both methods in turn passes the record back through the other layout.
        Dim newDt As Shz10PerFhyo2_2IppanData.T_Shz10PerFhyo2_2IppanDataTable = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan
        Dim newRow As Shz10PerFhyo2_2IppanData.T_Shz10PerFhyo2_2IppanRow = newDt.NewT_Shz10PerFhyo2_2IppanRow

        ' This map covers more Kbn names than the reverse one. It lists 1AKbn, 1BKbn,
        ' KazeiUriageRateKbn, 9AKbn and 9BKbn, each paired with String.Empty, and it has no
        ' String.Empty pairs for the 23 group.
        Dim tmpKeyValue As New Dictionary(Of String, String)

        tmpKeyValue.Add("JimushoID", "JimushoID")
        tmpKeyValue.Add("NaibuID", "NaibuID")
        tmpKeyValue.Add("Fhyo2_2Kingaku1A", "Fhyo2_2Kingaku1A") '軽課税率6.24％適用分　消費税額③
        ' Paired with String.Empty, like the other four such Kbn entries in this map. The reverse
        ' map has no entry for this name at all.
        tmpKeyValue.Add("Fhyo2_2Kingaku1AKbn", String.Empty)
        tmpKeyValue.Add("Fhyo2_2Kingaku1B", "Fhyo2_2Kingaku1B") '軽課税率6.24％適用分　控除対象仕入れ税額④
        tmpKeyValue.Add("Fhyo2_2Kingaku1BKbn", String.Empty)
        tmpKeyValue.Add("Fhyo2_2Kingaku1C", "Fhyo2_2Kingaku1C") '軽課税率6.24％適用分　控除税額
        tmpKeyValue.Add("Fhyo2_2Kingaku1CKbn", "Fhyo2_2Kingaku1CKbn") '軽課税率6.24％適用分　控除税額　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku1X", "Fhyo2_2Kingaku1X") '軽課税率6.24％適用分　控除税額小計
        tmpKeyValue.Add("Fhyo2_2Kingaku4X", "Fhyo2_2Kingaku4X") '4%適用分　控除税額小計
        tmpKeyValue.Add("Fhyo2_2Kingaku7X", "Fhyo2_2Kingaku7X") '17%適用分　控除税額小計
        tmpKeyValue.Add("KazeiUriageRate", "KazeiUriageRate") '⑰ 課税売上割合（経過措置対象課税仕入れのある課税売上げがある場合）
        ' The rate itself is paired by name above, while its Kbn column gets String.Empty here.
        ' The first-schedule map instead pairs KazeiUriageRateKbn by name.
        tmpKeyValue.Add("KazeiUriageRateKbn", String.Empty)
        tmpKeyValue.Add("Fhyo2_2Kingaku9A", "Fhyo2_2Kingaku9A") '4%　経過措置を適用する課税仕入れ等の税額
        tmpKeyValue.Add("Fhyo2_2Kingaku9AKbn", String.Empty)
        tmpKeyValue.Add("Fhyo2_2Kingaku9B", "Fhyo2_2Kingaku9B") '軽減税率6.24%　経過措置を適用する課税仕入れ等の税額
        tmpKeyValue.Add("Fhyo2_2Kingaku9BKbn", String.Empty)
        tmpKeyValue.Add("Fhyo2_2Kingaku9C", "Fhyo2_2Kingaku9C") '⑨ 経過控除対象仕入税額（地方消費税の額を含む）
        tmpKeyValue.Add("Fhyo2_2Kingaku9CKbn", "Fhyo2_2Kingaku9CKbn") '⑨ 経過控除対象仕入税額　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku9X", "Fhyo2_2Kingaku9X")  '⑨ 経過控除対象仕入税額　計（（A）＋（B）＋（C））
        tmpKeyValue.Add("Fhyo2_2Kingaku10A", "Fhyo2_2Kingaku10A") '4%適用分　⑩ 課税標準額に対する消費税額（イ）
        tmpKeyValue.Add("Fhyo2_2Kingaku10AKbn", "Fhyo2_2Kingaku10AKbn") '4%適用分　⑩ 課税標準額に対する消費税額（イ）　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku10B", "Fhyo2_2Kingaku10B") '軽減税率6.24%　⑩ 課税標準額に対する消費税額(イ-2)
        tmpKeyValue.Add("Fhyo2_2Kingaku10BKbn", "Fhyo2_2Kingaku10BKbn") '軽減税率6.24%　⑩ 課税標準額に対する消費税額(イ-2)　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku10C", "Fhyo2_2Kingaku10C") '17%適用分　⑩ 課税標準額に対する消費税額(ロ)
        tmpKeyValue.Add("Fhyo2_2Kingaku10CKbn", "Fhyo2_2Kingaku10CKbn") '17%適用分　⑩ 課税標準額に対する消費税額(ロ)　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku10X", "Fhyo2_2Kingaku10X") '⑩ 課税標準額に対する消費税額(A)計((4%適用分（イ）＋軽減税率6.24%（イ-2）＋17%適用分（ロ）)
        tmpKeyValue.Add("Fhyo2_2Kingaku11C", "Fhyo2_2Kingaku11C") '17%適用分　⑪ 貸倒れに係る消費税額(ロ)
        tmpKeyValue.Add("Fhyo2_2Kingaku11X", "Fhyo2_2Kingaku11X") '⑪ 貸倒れに係る消費税額(B)計((4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku12C", "Fhyo2_2Kingaku12C") '17%適用分　⑫ 控除過大調整税額(ロ)
        tmpKeyValue.Add("Fhyo2_2Kingaku12CKbn", "Fhyo2_2Kingaku12CKbn") '17%適用分　⑫ 控除過大調整税額(ロ)　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku12X", "Fhyo2_2Kingaku12X") '⑫ 控除過大調整税額(C)計((4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku13C", "Fhyo2_2Kingaku13C") '17%適用分　⑬ 控除対象返還等対応税額(ロ)
        tmpKeyValue.Add("Fhyo2_2Kingaku13X", "Fhyo2_2Kingaku13X") '⑬ 控除対象返還等対応税額(D)計((4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku14A", "Fhyo2_2Kingaku14A") '4%適用分　A-(A+B+C)+D（プラスの場合）
        tmpKeyValue.Add("Fhyo2_2Kingaku14B", "Fhyo2_2Kingaku14B") '軽減税率6.24%　A-(A+B+C)+D（プラスの場合）
        tmpKeyValue.Add("Fhyo2_2Kingaku14C", "Fhyo2_2Kingaku14C") '17%適用分　A-(A+B+C)+D（プラスの場合）
        tmpKeyValue.Add("Fhyo2_2Kingaku14X", "Fhyo2_2Kingaku14X") '⑭控除不足還付税額(E)計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku15A", "Fhyo2_2Kingaku15A") '4%適用分　⑮ 控除税額(マイナスの場合）
        tmpKeyValue.Add("Fhyo2_2Kingaku15B", "Fhyo2_2Kingaku15B") '軽減税率6.24%　⑮ 控除税額(マイナスの場合）
        tmpKeyValue.Add("Fhyo2_2Kingaku15C", "Fhyo2_2Kingaku15C") '17%適用分　⑮ 控除税額(マイナスの場合）
        tmpKeyValue.Add("Fhyo2_2Kingaku15X", "Fhyo2_2Kingaku15X") '⑮ 控除税額(マイナスの場合）計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku16A", "Fhyo2_2Kingaku16A") '4%適用分　差引税額
        tmpKeyValue.Add("Fhyo2_2Kingaku16B", "Fhyo2_2Kingaku16B") '軽減税率6.24%　差引税額
        tmpKeyValue.Add("Fhyo2_2Kingaku16C", "Fhyo2_2Kingaku16C") '17%適用分　差引税額
        tmpKeyValue.Add("Fhyo2_2Kingaku16X", "Fhyo2_2Kingaku16X") '差引税額計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku17A", "Fhyo2_2Kingaku17A") '4%適用分　中間納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku17B", "Fhyo2_2Kingaku17B") '軽減税率6.24%　中間納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku17C", "Fhyo2_2Kingaku17C") '17%適用分　中間納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku17X", "Fhyo2_2Kingaku17X") '中間納付額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku18A", "Fhyo2_2Kingaku18A") '4%適用分　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku18B", "Fhyo2_2Kingaku18B") '軽減税率6.24%　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku18C", "Fhyo2_2Kingaku18C") '17%適用分　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku18X", "Fhyo2_2Kingaku18X") '納付税額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分（ロ)）
        tmpKeyValue.Add("Fhyo2_2Kingaku19A", "Fhyo2_2Kingaku19A") '4%適用分　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku19B", "Fhyo2_2Kingaku19B") '軽減税率6.24%　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku19C", "Fhyo2_2Kingaku19C") '17%適用分　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku19X", "Fhyo2_2Kingaku19X") '中間納付額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）
        tmpKeyValue.Add("Fhyo2_2Kingaku20A", "Fhyo2_2Kingaku20A") '4%適用分　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku20B", "Fhyo2_2Kingaku20B") '軽減税率6.24%　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku20C", "Fhyo2_2Kingaku20C") '17%適用分　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku20X", "Fhyo2_2Kingaku20X") '納付税額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）
        tmpKeyValue.Add("Fhyo2_2Kingaku21A", "Fhyo2_2Kingaku21A") '4%適用分　差引納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku21B", "Fhyo2_2Kingaku21B") '軽減税率6.24%　差引納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku21C", "Fhyo2_2Kingaku21C") '17%適用分　差引納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku21X", "Fhyo2_2Kingaku21X") '差引納付税額計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）
        tmpKeyValue.Add("Fhyo2_2Kingaku22A", "Fhyo2_2Kingaku22A") '4%適用分　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku22B", "Fhyo2_2Kingaku22B") '軽減税率6.24%　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku22C", "Fhyo2_2Kingaku22C") '17%適用分　中間納付還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku22X", "Fhyo2_2Kingaku22X") '中間納付出額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）
        ' The shift starts here: Kingaku23 names pair with Kingaku24 names, Kbn columns included.
        ' This is the inverse of the 24-to-23 pairs in
        ' SetVR030Fhyo2_2IppanDataFrom10PerFhyo2_2Ippan.
        tmpKeyValue.Add("Fhyo2_2Kingaku23A", "Fhyo2_2Kingaku24A") '4%適用分　還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku23AKbn", "Fhyo2_2Kingaku24AKbn") '4%適用分　還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku23B", "Fhyo2_2Kingaku24B") '軽減税率6.24%　還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku23BKbn", "Fhyo2_2Kingaku24BKbn") '軽減税率6.24%　還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku23C", "Fhyo2_2Kingaku24C") '17%適用分　還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku23CKbn", "Fhyo2_2Kingaku24CKbn") '17%適用分　還付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku23X", "Fhyo2_2Kingaku24X") '還付税額計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）
        ' Kingaku24 names pair with Kingaku25 names. For example, Fhyo2_2Kingaku24CKbn pairs with
        ' Fhyo2_2Kingaku25CKbn, the reverse of the pair in the other map.
        tmpKeyValue.Add("Fhyo2_2Kingaku24A", "Fhyo2_2Kingaku25A") '4%適用分　中間納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku24AKbn", "Fhyo2_2Kingaku25AKbn") '4%適用分　中間納付税額　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku24B", "Fhyo2_2Kingaku25B") '軽減税率6.24%　中間納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku24BKbn", "Fhyo2_2Kingaku25BKbn") '軽減税率6.24%　中間納付税額　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku24C", "Fhyo2_2Kingaku25C") '17%適用分　中間納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku24CKbn", "Fhyo2_2Kingaku25CKbn") '17%適用分　中間納付税額　桁数区分
        tmpKeyValue.Add("Fhyo2_2Kingaku24X", "Fhyo2_2Kingaku25X") '中間納付出額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）
        ' Kingaku25 names pair with Kingaku26 names, without Kbn columns. No key in this map uses
        ' the number 26, and no value uses the number 23.
        tmpKeyValue.Add("Fhyo2_2Kingaku25A", "Fhyo2_2Kingaku26A") '4%適用分　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku25B", "Fhyo2_2Kingaku26B") '軽減税率6.24%　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku25C", "Fhyo2_2Kingaku26C") '17%適用分　納付税額
        tmpKeyValue.Add("Fhyo2_2Kingaku25X", "Fhyo2_2Kingaku26X") '納付税額の計（（4%適用分_は表記なし）＋軽減税率6.24%_は表記なし）＋17%適用分）

        ' This is the same copy call as in the other methods, with the pair table built just
        ' above.
        CopyRowData(newRow, oldDt, tmpKeyValue, userContext.User.UserID)

        'データがあるなら、削除する
        If 0 < newDt.Rows.Count Then
            ' Only the first existing row is dropped before the new one is added.
            newDt.Rows.RemoveAt(0)
        End If

        ' Attached after CopyRowData has filled it, so readers of the table never see a partly
        ' copied row.
        newDt.AddT_Shz10PerFhyo2_2IppanRow(newRow)
        ' Commits the new row so its RowState is Unchanged. No Deleted entry remains from the
        ' RemoveAt above.
        newDt.AcceptChanges()

    End Sub
#End Region
#End Region

#End Region

End Class
