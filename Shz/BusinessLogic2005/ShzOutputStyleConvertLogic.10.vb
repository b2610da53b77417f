' Converts consumer-tax form data in the shared dataResultDs dataset between the regular
' ShzFudosanKazei, ShzKazeiUriage and ShzKazeiShiire tables and their Shz8per counterparts, with
' one method per form and direction. Each method reads row 0 of its source table and fills a
' detached new row of the target table by copying or adding columns. It then stamps the current
' user's ID, removes the target's row 0 if one exists, and adds the new row. The source row must
' already exist, but the target may be empty. Forward methods merge or shift columns into the 8per
' layout and set the tax-rate application code to "0"; reverse methods rebuild regular totals from
' sums of 8per columns.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>「付表八付表 付表八_固定資產稅」を入力するためのデータを作成する
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>なし</returns>
    ''' <remarks>「付表八付表 付表八_固定資產稅」データ作成処理</remarks>
    Private Sub Set8PerFudosanKazeiDataFromFudosanKazei(ByVal usercontext As Framework.Data.UserContextData)

        '付表八_付表
        Dim DrFudosanKazei As ShzFudosanKazeiData.T_ShzFudosanKazeiRow = dataResultDs.ShzFudosanKazei.T_ShzFudosanKazei(0)

        ' The new row comes from NewT_Shz8perFudosanKazeiRow, so it has the target table's schema
        ' and defaults but stays detached until the Add at the end; the table does not change
        ' while the fields are filled. In the copies below, A and B keep their letters, while each
        ' regular C column (fixed asset tax) goes into the 8per D column of the same line. For
        ' example, source 1A=1000, 1B=200, 1C=50 gives 8per 1A=1000, 1B=200, 1D=50.
        Dim DrShz8perFudosanKazei As Shz8perFudosanKazeiData.T_Shz8perFudosanKazeiRow = dataResultDs.Shz8perFudosanKazei.T_Shz8perFudosanKazei.NewT_Shz8perFudosanKazeiRow
        '付表八_付表データの作成
        With DrFudosanKazei
            '自治体コード項目へコピー
            DrShz8perFudosanKazei.NJimushoID = .NJimushoID
            '内部IDコード項目へコピー
            DrShz8perFudosanKazei.NNaibuID = .NNaibuID
            '税率適用区分へ'0'をセット
            DrShz8perFudosanKazei.NFudosanKazeiZeiTekiyoKbn = "0"
            '課税取得額
            DrShz8perFudosanKazei.NFudosanKazei1A = .NFudosanKazei1A
            '免税事業者等からの課税取得額
            DrShz8perFudosanKazei.NFudosanKazei1B = .NFudosanKazei1B
            '固定資産税（都市計画税）額
            DrShz8perFudosanKazei.NFudosanKazei1D = .NFudosanKazei1C
            '課税仕入れ額
            DrShz8perFudosanKazei.NFudosanKazei2A = .NFudosanKazei2A
            '免税事業者等からの課税仕入
            DrShz8perFudosanKazei.NFudosanKazei2B = .NFudosanKazei2B
            '固定資産税（都市計画税）額
            DrShz8perFudosanKazei.NFudosanKazei2D = .NFudosanKazei2C
            '地方公共団体名
            DrShz8perFudosanKazei.NFudosanKazeiName3 = .NFudosanKazeiName3
            '課税仕入れ額
            DrShz8perFudosanKazei.NFudosanKazei3A = .NFudosanKazei3A
            '免税事業者等からの課税取
            DrShz8perFudosanKazei.NFudosanKazei3B = .NFudosanKazei3B
            '固定資産税（都市計画税）額
            DrShz8perFudosanKazei.NFudosanKazei3D = .NFudosanKazei3C
            '課税仕入れ額
            DrShz8perFudosanKazei.NFudosanKazei5A = .NFudosanKazei5A
            '免税事業者等からの課税取得額
            DrShz8perFudosanKazei.NFudosanKazei5B = .NFudosanKazei5B
            '固定資産税（都市計画税）額
            DrShz8perFudosanKazei.NFudosanKazei5D = .NFudosanKazei5C
            '課税仕入れ額
            DrShz8perFudosanKazei.NFudosanKazei6A = .NFudosanKazei6A
            '固定資産税（都市計画税）
            DrShz8perFudosanKazei.NFudosanKazei7A = .NFudosanKazei7A
            '固定資産税（都市計画税）額
            DrShz8perFudosanKazei.NFudosanKazei7D = .NFudosanKazei7C
            '金額欄
            DrShz8perFudosanKazei.NFudosanKazei8A = .NFudosanKazei8A
            '行9
            DrShz8perFudosanKazei.NFudosanKazei9A = .NFudosanKazei9A
            '課税取得額
            DrShz8perFudosanKazei.NFudosanKazei10A = .NFudosanKazei10A
            '免税事業者からの課税取得
            DrShz8perFudosanKazei.NFudosanKazei10B = .NFudosanKazei10B
            '固定資産税
            DrShz8perFudosanKazei.NFudosanKazei10D = .NFudosanKazei10C
            '課税仕入れ額
            DrShz8perFudosanKazei.NFudosanKazei11A = .NFudosanKazei11A
            '免税事業者等からの課税仕入
            DrShz8perFudosanKazei.NFudosanKazei11B = .NFudosanKazei11B
            '固定資産税
            DrShz8perFudosanKazei.NFudosanKazei11D = .NFudosanKazei11C
            '地方公共団体名
            DrShz8perFudosanKazei.NFudosanKazeiName12 = .NFudosanKazeiName12
            '課税仕入れ額
            DrShz8perFudosanKazei.NFudosanKazei12A = .NFudosanKazei12A
            '免税事業者等からの課税仕入れ額
            DrShz8perFudosanKazei.NFudosanKazei12B = .NFudosanKazei12B
            '固定資設税
            DrShz8perFudosanKazei.NFudosanKazei12D = .NFudosanKazei12C
            '手数料等
            DrShz8perFudosanKazei.NFudosanKazei13A = .NFudosanKazei13A
            '免税事業者等からの課税仕
            DrShz8perFudosanKazei.NFudosanKazei13B = .NFudosanKazei13B
            '固定資産税（都市計画税）額
            DrShz8perFudosanKazei.NFudosanKazei13D = .NFudosanKazei13C

            ' The user ID is written after every field, so the stamp records who ran this
            ' conversion; the source row's own NLastUpdateUserID is never copied across.
            DrShz8perFudosanKazei.NLastUpdateUserID = usercontext.User.UserID
        End With

        '旧データの削除
        If dataResultDs.Shz8perFudosanKazei.T_Shz8perFudosanKazei.Rows.Count > 0 Then dataResultDs.Shz8perFudosanKazei.T_Shz8perFudosanKazei.Rows.RemoveAt(0)

        '新データセット
        dataResultDs.Shz8perFudosanKazei.T_Shz8perFudosanKazei.AddT_Shz8perFudosanKazeiRow(DrShz8perFudosanKazei)

    End Sub

    ''' <summary>「別表八付表 付表八_固定資產稅」を入力するためのデータを作成する
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>なし</returns>
    ''' <remarks>「付表八付表 付表八_固定資產稅」データ作成処理</remarks>
    Private Sub SetFudosanKazeiDataFrom8PerFudosanKazei(ByVal usercontext As Framework.Data.UserContextData)

        '付表八_付表
        Dim DrShz8perFudosanKazei As Shz8perFudosanKazeiData.T_Shz8perFudosanKazeiRow = dataResultDs.Shz8perFudosanKazei.T_Shz8perFudosanKazei(0)

        Dim DrFudosanKazei As ShzFudosanKazeiData.T_ShzFudosanKazeiRow = dataResultDs.ShzFudosanKazei.T_ShzFudosanKazei.NewT_ShzFudosanKazeiRow
        '付表八_付表データの作成
        With DrShz8perFudosanKazei
            '自治体コード項目へコピー
            DrFudosanKazei.NJimushoID = .NJimushoID
            '内部IDコード項目へコピー
            DrFudosanKazei.NNaibuID = .NNaibuID
            '課税取得額
            DrFudosanKazei.NFudosanKazei1A = .FudosanKazei1B + .FudosanKazei1D
            '免税事業者等からの課税取得額
            DrFudosanKazei.NFudosanKazei1B = .NFudosanKazei1B
            '課税仕入れ額
            DrFudosanKazei.NFudosanKazei2A = .FudosanKazei2B + .FudosanKazei2D
            '免税事業者等からの課税仕入
            DrFudosanKazei.NFudosanKazei2B = .NFudosanKazei2B
            '地方公共団体名
            DrFudosanKazei.NFudosanKazeiName3 = .NFudosanKazeiName3
            '課税仕入れ額
            DrFudosanKazei.NFudosanKazei3A = .FudosanKazei3B + .FudosanKazei3D
            '免税事業者等からの課税取
            DrFudosanKazei.NFudosanKazei3B = .NFudosanKazei3B
            '課税取得額
            DrFudosanKazei.NFudosanKazei5A = .FudosanKazei5B + .FudosanKazei5D
            '免税事業者等からの課税取得額
            DrFudosanKazei.NFudosanKazei5B = .NFudosanKazei5B
            '課税仕入れ額
            DrFudosanKazei.NFudosanKazei6A = .NFudosanKazei6A
            '固定資産税（都市計画税）
            DrFudosanKazei.NFudosanKazei7A = .NFudosanKazei7D
            '金額欄
            DrFudosanKazei.NFudosanKazei8A = .NFudosanKazei8A
            '行9
            DrFudosanKazei.NFudosanKazei9A = .NFudosanKazei9A
            '課税取得額
            DrFudosanKazei.NFudosanKazei10A = .FudosanKazei10B + .FudosanKazei10D
            '免税事業者からの課税取得
            DrFudosanKazei.NFudosanKazei10B = .NFudosanKazei10B
            '課税仕入れ額
            DrFudosanKazei.NFudosanKazei11A = .FudosanKazei11B + .FudosanKazei11D
            '免税事業者等からの課税仕入
            DrFudosanKazei.NFudosanKazei11B = .NFudosanKazei11B
            '地方公共団体名
            DrFudosanKazei.NFudosanKazeiName12 = .NFudosanKazeiName12
            '課税仕入れ額
            DrFudosanKazei.NFudosanKazei12A = .FudosanKazei12B + .FudosanKazei12D
            '免税事業者等からの課税仕入れ額
            DrFudosanKazei.NFudosanKazei12B = .NFudosanKazei12B
            '手数料等
            DrFudosanKazei.NFudosanKazei13A = .FudosanKazei13B + .FudosanKazei13D
            '免税事業者等からの課税仕
            DrFudosanKazei.NFudosanKazei13B = .NFudosanKazei13B

            ' The stamp goes on last, as in the forward direction. The 8per tax-rate application
            ' code has no column here, so it is not carried back into the regular row.
            DrFudosanKazei.NLastUpdateUserID = usercontext.User.UserID

        End With

        '旧データの削除
        If dataResultDs.ShzFudosanKazei.T_ShzFudosanKazei.Rows.Count > 0 Then dataResultDs.ShzFudosanKazei.T_ShzFudosanKazei.Rows.RemoveAt(0)

        '新データセット
        dataResultDs.ShzFudosanKazei.T_ShzFudosanKazei.AddT_ShzFudosanKazeiRow(DrFudosanKazei)

    End Sub

    ''' <summary>「付表八付表 付表八_課税売上」を入力するためのデータを作成する
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>なし</returns>
    ''' <remarks>「付表八付表 付表八_課税売上」データ作成処理</remarks>
    Private Sub Set8PerKazeiUriageDataFromKazeiUriage(ByVal usercontext As Framework.Data.UserContextData)

        '付表八_付表
        Dim DrKazeiUriage As ShzKazeiUriageData.T_ShzKazeiUriageRow = dataResultDs.ShzKazeiUriage.T_ShzKazeiUriage(0)

        ' The 8per sales row merges pairs of regular columns: amount 1 is regular 1 + 4, amount 2
        ' is 2 + 5, and 3B is 3 + 6, so regular 1=300 and 4=700 give 8per 1=1000. Each merged flag
        ' is the Or of its two source flags, and 3BKbn is True when any of flags 1, 2, 4 or 5 is
        ' True. Regular columns 7 to 15 then move down into 8per 4, 5, 6B, 7, 8, 9B, 10, 11 and
        ' 12B, while the 3C, 6B and 6C flags are forced to False.
        Dim DrShz8perKazeiUriage As Shz8perKazeiUriageData.T_Shz8perKazeiUriageRow = dataResultDs.Shz8perKazeiUriage.T_Shz8perKazeiUriage.NewT_Shz8perKazeiUriageRow
        '付表八_付表データの作成
        With DrKazeiUriage
            '自治体コード項目へコピー
            DrShz8perKazeiUriage.NJimushoID = .NJimushoID
            '内部IDコード項目へコピー
            DrShz8perKazeiUriage.NNaibuID = .NNaibuID
            '税率適用区分へ'0'をセット
            DrShz8perKazeiUriage.NKazeiUriageZeiTekiyoKbn = "0"
            '課税売上高
            DrShz8perKazeiUriage.NKazeiUriageKingaku1 = .KazeiUriageKingaku1 + .KazeiUriageKingaku4
            '課税点有無１
            DrShz8perKazeiUriage.NKazeiUriageKingaku1Kbn = .KazeiUriageKingaku1Kbn Or .KazeiUriageKingaku4Kbn
            '課税売上高税率を乗ずる金額
            DrShz8perKazeiUriage.NKazeiUriageKingaku2 = .KazeiUriageKingaku2 + .KazeiUriageKingaku5
            '課税売上高税率を乗ずる金額課税点
            DrShz8perKazeiUriage.NKazeiUriageKingaku2Kbn = .KazeiUriageKingaku2Kbn Or .KazeiUriageKingaku5Kbn
            '４％適用分合計
            DrShz8perKazeiUriage.NKazeiUriageKingaku3B = .KazeiUriageKingaku3 + .KazeiUriageKingaku6
            '課税点有無３B
            DrShz8perKazeiUriage.NKazeiUriageKingaku3BKbn = .KazeiUriageKingaku1Kbn Or .KazeiUriageKingaku2Kbn Or .KazeiUriageKingaku4Kbn Or .KazeiUriageKingaku5Kbn
            '課税点有無３C項目は、
            DrShz8perKazeiUriage.NKazeiUriageKingaku3CKbn = False
            '地方消費税の課税標準となる金額４
            DrShz8perKazeiUriage.NKazeiUriageKingaku4 = .NKazeiUriageKingaku7
            '課税点有無４
            DrShz8perKazeiUriage.NKazeiUriageKingaku4Kbn = .NKazeiUriageKingaku7Kbn
            '控除不足額の還付額
            DrShz8perKazeiUriage.NKazeiUriageKingaku5 = .NKazeiUriageKingaku8
            '課税点有無５
            DrShz8perKazeiUriage.NKazeiUriageKingaku5Kbn = .NKazeiUriageKingaku8Kbn
            '６．２％適用分合計
            DrShz8perKazeiUriage.NKazeiUriageKingaku6B = .NKazeiUriageKingaku9
            '課税点有無６B
            DrShz8perKazeiUriage.NKazeiUriageKingaku6BKbn = False
            '課税点有無６C項目は、
            DrShz8perKazeiUriage.NKazeiUriageKingaku6CKbn = False
            '業種区分
            DrShz8perKazeiUriage.NKazeiUriageShotokuName = .NKazeiUriageShotokuName
            '事業区分別の割合による売上
            DrShz8perKazeiUriage.NKazeiUriageKingaku7 = .NKazeiUriageKingaku10
            '事業区分別の割合による売上
            DrShz8perKazeiUriage.NKazeiUriageKingaku8 = .NKazeiUriageKingaku11
            '事業区分別の割合による売上
            DrShz8perKazeiUriage.NKazeiUriageKingaku9B = .NKazeiUriageKingaku12
            '第1種事業
            DrShz8perKazeiUriage.NKazeiUriageKingaku10 = .NKazeiUriageKingaku13
            '第2種事業
            DrShz8perKazeiUriage.NKazeiUriageKingaku11 = .NKazeiUriageKingaku14
            '第3種事業
            DrShz8perKazeiUriage.NKazeiUriageKingaku12B = .NKazeiUriageKingaku15
            '控除不村額
            DrShz8perKazeiUriage.NKazeiUriageKariuke14 = .NKazeiUriageKariuke

            ' The swap below drops only index 0 of the target. RemoveAt takes the row out of the
            ' collection outright instead of marking it Deleted, so no delete is recorded for that
            ' row. Any rows past index 0 are left untouched, and the fresh row is appended after
            ' them.
            DrShz8perKazeiUriage.NLastUpdateUserID = usercontext.User.UserID

        End With

        '旧データの削除
        If dataResultDs.Shz8perKazeiUriage.T_Shz8perKazeiUriage.Rows.Count > 0 Then dataResultDs.Shz8perKazeiUriage.T_Shz8perKazeiUriage.Rows.RemoveAt(0)

        '新データセット
        dataResultDs.Shz8perKazeiUriage.T_Shz8perKazeiUriage.AddT_Shz8perKazeiUriageRow(DrShz8perKazeiUriage)

    End Sub

    ''' <summary>「別表八付表 付表八_課税売上」を入力するためのデータを作成する
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>なし</returns>
    ''' <remarks>「付表八付表 付表八_課税売上」データ作成処理</remarks>
    Private Sub SetKazeiUriageDataFrom8PerKazeiUriage(ByVal usercontext As Framework.Data.UserContextData)

        '付表八_付表
        Dim DrShz8perKazeiUriage As Shz8perKazeiUriageData.T_Shz8perKazeiUriageRow = dataResultDs.Shz8perKazeiUriage.T_Shz8perKazeiUriage(0)

        ' Regular amount 1 is rebuilt as 8per 2 + 3B (2=400 and 3B=100 give 1=500), while regular
        ' 2 copies 8per 2 alone. The 8per 1 and 2 flags are each written twice, to regular
        ' 1Kbn/2Kbn and again to 4Kbn/5Kbn, but regular amounts 4 and 5 are not set. Later sums
        ' follow the same pattern: 7 = 5 + 6B, 10 = 8 + 9B and 13 = 11 + 12B, with 11 and 14
        ' taking 8per 8 and 11 alone.
        Dim DrKazeiUriage As ShzKazeiUriageData.T_ShzKazeiUriageRow = dataResultDs.ShzKazeiUriage.T_ShzKazeiUriage.NewT_ShzKazeiUriageRow
        '付表八_付表データの作成
        With DrShz8perKazeiUriage
            '自治体コード項目へコピー
            DrKazeiUriage.NJimushoID = .NJimushoID
            '内部IDコード項目へコピー
            DrKazeiUriage.NNaibuID = .NNaibuID
            '課税売上高
            DrKazeiUriage.NKazeiUriageKingaku1 = .KazeiUriageKingaku2 + .KazeiUriageKingaku3B
            '課税点有無
            DrKazeiUriage.NKazeiUriageKingaku1Kbn = .NKazeiUriageKingaku1Kbn
            '課税売上高税率を乗ずる金額
            DrKazeiUriage.NKazeiUriageKingaku2 = .NKazeiUriageKingaku2
            '課税点有無項目は、
            DrKazeiUriage.NKazeiUriageKingaku2Kbn = .NKazeiUriageKingaku2Kbn
            '地方消費税の課税標準となる金額４
            DrKazeiUriage.NKazeiUriageKingaku4Kbn = .NKazeiUriageKingaku1Kbn
            '控除不足額の還付額
            DrKazeiUriage.NKazeiUriageKingaku5Kbn = .NKazeiUriageKingaku2Kbn
            '６．２％適用分合計
            DrKazeiUriage.NKazeiUriageKingaku7 = .KazeiUriageKingaku5 + .KazeiUriageKingaku6B
            '課税点有無６B
            DrKazeiUriage.NKazeiUriageKingaku7Kbn = .NKazeiUriageKingaku4Kbn
            ' Regular 8 and its flag take 8per 5, the reverse of the forward method's 8per 5 =
            ' regular 8. Likewise, regular 7's flag above comes from 8per 4, which the forward
            ' method filled from regular 7.
            DrKazeiUriage.NKazeiUriageKingaku8 = .NKazeiUriageKingaku5
            '課税点有無６C項目は、
            DrKazeiUriage.NKazeiUriageKingaku8Kbn = .NKazeiUriageKingaku5Kbn
            '業種区分
            DrKazeiUriage.NKazeiUriageShotokuName = .NKazeiUriageShotokuName
            '第1種事業
            DrKazeiUriage.NKazeiUriageKingaku10 = .KazeiUriageKingaku8 + .KazeiUriageKingaku9B
            '第2種事業
            DrKazeiUriage.NKazeiUriageKingaku11 = .NKazeiUriageKingaku8
            '第3種事業
            DrKazeiUriage.NKazeiUriageKingaku13 = .KazeiUriageKingaku11 + .KazeiUriageKingaku12B
            '第4種事業
            DrKazeiUriage.NKazeiUriageKingaku14 = .NKazeiUriageKingaku11
            '控除不村額
            DrKazeiUriage.NKazeiUriageKariuke = .NKazeiUriageKariuke14

            ' Only the user ID is stamped here. The 8per tax-rate application code and the 3B, 3C,
            ' 6B and 6C flags are never read, so they are dropped in this direction.
            DrKazeiUriage.NLastUpdateUserID = usercontext.User.UserID

        End With

        '旧データの削除
        If dataResultDs.ShzKazeiUriage.T_ShzKazeiUriage.Rows.Count > 0 Then dataResultDs.ShzKazeiUriage.T_ShzKazeiUriage.Rows.RemoveAt(0)

        '新データセット
        dataResultDs.ShzKazeiUriage.T_ShzKazeiUriage.AddT_ShzKazeiUriageRow(DrKazeiUriage)

    End Sub

    ''' <summary>「付表八付表 付表八_課税賃借料等」を入力するためのデータを作成する
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>なし</returns>
    ''' <remarks>「付表八付表 付表八_課税賃借料等」データ作成処理</remarks>
    Private Sub Set8PerKazeiShiireDataFromKazeiShiire(ByVal usercontext As Framework.Data.UserContextData)

        '課税仕入データ_付表
        Dim DrKazeiShiire As ShzKazeiShiireData.T_ShzKazeiShiireRow = dataResultDs.ShzKazeiShiire.T_ShzKazeiShiire(0)

        ' The purchase row is built the same way as the sales conversion, column for column.
        ' Regular 1 + 4, 2 + 5 and 3 + 6 merge into 8per 1, 2 and 3B with their flags Or-ed, 3BKbn
        ' is the Or of flags 1, 2, 4 and 5, and regular 7 to 15 move to 8per 4, 5, 6B, 7, 8, 9B,
        ' 10, 11 and 12B. For example, regular 2=120 and 5=80 give 8per 2=200, and if only flag 4
        ' is True, both 1Kbn and 3BKbn come out True.
        Dim DrShz8perKazeiShiire As Shz8perKazeiShiireData.T_Shz8perKazeiShiireRow = dataResultDs.Shz8perKazeiShiire.T_Shz8perKazeiShiire.NewT_Shz8perKazeiShiireRow
        '付表八_付表データの作成
        With DrKazeiShiire
            '自治体コード項目へコピー
            DrShz8perKazeiShiire.NJimushoID = .NJimushoID
            '内部IDコード項目へコピー
            DrShz8perKazeiShiire.NNaibuID = .NNaibuID
            '税率適用区分へ'0'をセット
            DrShz8perKazeiShiire.NKazeiShiireZeiTekiyoKbn = "0"
            '課税仕入れ額
            DrShz8perKazeiShiire.NKazeiShiireKingaku1 = .KazeiShiireKingaku1 + .KazeiShiireKingaku4
            '課税点有無１
            DrShz8perKazeiShiire.NKazeiShiireKingaku1Kbn = .KazeiShiireKingaku1Kbn Or .KazeiShiireKingaku4Kbn
            '課税仕入れ額税率を乗ずる金額
            DrShz8perKazeiShiire.NKazeiShiireKingaku2 = .KazeiShiireKingaku2 + .KazeiShiireKingaku5
            '課税仕入れ額税率を乗ずる金額課税点有無
            DrShz8perKazeiShiire.NKazeiShiireKingaku2Kbn = .KazeiShiireKingaku2Kbn Or .KazeiShiireKingaku5Kbn
            '４％適用分合計
            DrShz8perKazeiShiire.NKazeiShiireKingaku3B = .KazeiShiireKingaku3 + .KazeiShiireKingaku6
            '課税点有無３B
            DrShz8perKazeiShiire.NKazeiShiireKingaku3BKbn = .KazeiShiireKingaku1Kbn Or .KazeiShiireKingaku2Kbn Or .KazeiShiireKingaku4Kbn Or .KazeiShiireKingaku5Kbn
            '課税点有無３C項目は、
            DrShz8perKazeiShiire.NKazeiShiireKingaku3CKbn = False
            '地方消費税の課税標準となる金額４
            DrShz8perKazeiShiire.NKazeiShiireKingaku4 = .NKazeiShiireKingaku7
            '課税点有無４
            DrShz8perKazeiShiire.NKazeiShiireKingaku4Kbn = .NKazeiShiireKingaku7Kbn
            '事業同様区分事業区分
            DrShz8perKazeiShiire.NKazeiShiireKingaku5 = .NKazeiShiireKingaku8
            '課税点有無５
            DrShz8perKazeiShiire.NKazeiShiireKingaku5Kbn = .NKazeiShiireKingaku8Kbn
            '６．２％適用分合計
            DrShz8perKazeiShiire.NKazeiShiireKingaku6B = .NKazeiShiireKingaku9
            '課税点有無６B
            DrShz8perKazeiShiire.NKazeiShiireKingaku6BKbn = False
            '課税点有無６C項目は、
            DrShz8perKazeiShiire.NKazeiShiireKingaku6CKbn = False
            '業種区分
            DrShz8perKazeiShiire.NKazeiShiireShotokuName = .NKazeiShiireShotokuName
            '第1種事業
            DrShz8perKazeiShiire.NKazeiShiireKingaku7 = .NKazeiShiireKingaku10
            '第2種事業
            DrShz8perKazeiShiire.NKazeiShiireKingaku8 = .NKazeiShiireKingaku11
            '第3種事業
            DrShz8perKazeiShiire.NKazeiShiireKingaku9B = .NKazeiShiireKingaku12
            '第1種事業
            DrShz8perKazeiShiire.NKazeiShiireKingaku10 = .NKazeiShiireKingaku13
            '第2種事業
            DrShz8perKazeiShiire.NKazeiShiireKingaku11 = .NKazeiShiireKingaku14
            '第3種事業
            DrShz8perKazeiShiire.NKazeiShiireKingaku12B = .NKazeiShiireKingaku15
            '控除不足額還付額
            DrShz8perKazeiShiire.NKazeiShiireKaribarai14 = .NKazeiShiireKaribarai

            ' Stamped with the current user before the swap. Row 0 of the source table must
            ' exist, or the indexer throws.
            DrShz8perKazeiShiire.NLastUpdateUserID = usercontext.User.UserID

        End With

        '旧データの削除
        If dataResultDs.Shz8perKazeiShiire.T_Shz8perKazeiShiire.Rows.Count > 0 Then dataResultDs.Shz8perKazeiShiire.T_Shz8perKazeiShiire.Rows.RemoveAt(0)

        '新データセット
        dataResultDs.Shz8perKazeiShiire.T_Shz8perKazeiShiire.AddT_Shz8perKazeiShiireRow(DrShz8perKazeiShiire)

    End Sub

    ''' <summary>「別表八付表 付表八_課税賃借料等」を入力するためのデータを作成する
    ''' </summary>
    ''' <param>なし</param>
    ''' <returns>なし</returns>
    ''' <remarks>「付表八付表 付表八_課税賃借料等」データ作成処理</remarks>
    Private Sub SetKazeiShiireDataFrom8PerKazeiShiire(ByVal usercontext As Framework.Data.UserContextData)

        '８％付表データ
        Dim DrShz8perKazeiShiire As Shz8perKazeiShiireData.T_Shz8perKazeiShiireRow = dataResultDs.Shz8perKazeiShiire.T_Shz8perKazeiShiire(0)

        ' This method follows the sales reverse method: regular 1 is 8per 2 + 3B, 7 is 5 + 6B, 10
        ' is 8 + 9B and 13 is 11 + 12B, with the 8per 1 and 2 flags copied into both 1Kbn/2Kbn and
        ' 4Kbn/5Kbn. One difference is that regular 2 here reads 8per KazeiShiireKingaku2 without
        ' the N prefix, where the sales version uses the N-prefixed property.
        Dim DrKazeiShiire As ShzKazeiShiireData.T_ShzKazeiShiireRow = dataResultDs.ShzKazeiShiire.T_ShzKazeiShiire.NewT_ShzKazeiShiireRow
        '付表八_付表データの作成
        With DrShz8perKazeiShiire
            '自治体コード項目へコピー
            DrKazeiShiire.NJimushoID = .NJimushoID
            '内部IDコード項目へコピー
            DrKazeiShiire.NNaibuID = .NNaibuID
            '課税仕入れ額
            DrKazeiShiire.NKazeiShiireKingaku1 = .KazeiShiireKingaku2 + .KazeiShiireKingaku3B
            '課税点有無
            DrKazeiShiire.NKazeiShiireKingaku1Kbn = .NKazeiShiireKingaku1Kbn
            '課税仕入れ額税率を乗ずる金額
            DrKazeiShiire.NKazeiShiireKingaku2 = .KazeiShiireKingaku2
            '課税点有無項目は、
            DrKazeiShiire.NKazeiShiireKingaku2Kbn = .NKazeiShiireKingaku2Kbn
            '地方消費税の課税標準となる金額４
            DrKazeiShiire.NKazeiShiireKingaku4Kbn = .NKazeiShiireKingaku1Kbn
            '控除不足額の還付額
            DrKazeiShiire.NKazeiShiireKingaku5Kbn = .NKazeiShiireKingaku2Kbn
            '６．２％適用分合計
            DrKazeiShiire.NKazeiShiireKingaku7 = .KazeiShiireKingaku5 + .KazeiShiireKingaku6B
            '課税点有無６B
            DrKazeiShiire.NKazeiShiireKingaku7Kbn = .NKazeiShiireKingaku4Kbn
            ' Regular 8 and its flag come back from 8per 5, reversing the forward method's 8per 5
            ' = regular 8. Regular 7's flag likewise comes from 8per 4, which the forward method
            ' filled from regular 7.
            DrKazeiShiire.NKazeiShiireKingaku8 = .NKazeiShiireKingaku5
            '課税点有無６C項目は、
            DrKazeiShiire.NKazeiShiireKingaku8Kbn = .NKazeiShiireKingaku5Kbn
            '業種区分
            DrKazeiShiire.NKazeiShiireShotokuName = .NKazeiShiireShotokuName
            '第1種事業
            DrKazeiShiire.NKazeiShiireKingaku10 = .KazeiShiireKingaku8 + .KazeiShiireKingaku9B
            '第2種事業
            DrKazeiShiire.NKazeiShiireKingaku11 = .NKazeiShiireKingaku8
            '第3種事業
            DrKazeiShiire.NKazeiShiireKingaku13 = .KazeiShiireKingaku11 + .KazeiShiireKingaku12B
            '第4種事業
            DrKazeiShiire.NKazeiShiireKingaku14 = .NKazeiShiireKingaku11
            '控除不足額還付額
            DrKazeiShiire.NKazeiShiireKaribarai = .NKazeiShiireKaribarai14

            ' The stamp completes the row before the swap. The old target row is removed only
            ' after this row is fully built, so an exception while reading the source fields
            ' leaves the regular table as it was.
            DrKazeiShiire.NLastUpdateUserID = usercontext.User.UserID

        End With

        '旧データの削除
        If dataResultDs.ShzKazeiShiire.T_ShzKazeiShiire.Rows.Count > 0 Then dataResultDs.ShzKazeiShiire.T_ShzKazeiShiire.Rows.RemoveAt(0)

        '新データセット
        dataResultDs.ShzKazeiShiire.T_ShzKazeiShiire.AddT_ShzKazeiShiireRow(DrKazeiShiire)

    End Sub

End Class
