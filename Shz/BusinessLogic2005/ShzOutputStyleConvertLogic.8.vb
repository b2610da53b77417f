' Copies form values that earlier steps left in the shared result dataset, dataResultDs, from one
' typed table layout into the 8% tables of that same dataset. The first routine overwrites row 0
' of the 8% Fhyo5 Kani table in place, using row 0 of the Fhyo5_2 Kani table. The second builds a
' new 8% JigyoKazei row from row 0 of the JigyoKazei table and puts it in place of the target
' table's first row. Both read fixed index 0 with no count check, so each table they index must
' already hold a row when they run. With Option Strict Off, any source and target column pair
' whose types differ is converted implicitly at run time, so a value that cannot convert fails
' only when its line executes.
Option Strict Off
Option Explicit On 

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

    '20140909 消費税申告書（一般用）Ver22(H25.7.8～)対応_##2 Add Start
	'返却用Shz様式集計処理のデータの格納場所
	''' <summary>
	''' 消費税８％用 第５様式別表２
	''' </summary>
	''' <remarks>
	''' 消費税８％用に計算処理を行った場合に使用します
	''' </remarks>
    Private Sub Set8PerFuhyo5DataFrom8PerFuhyo52()

        ' Row 0 is fetched by fixed index; if T_Shz8perFhyo5Kani is empty the indexer throws
        ' before anything is copied. The row is changed in place rather than replaced, so any of
        ' its columns not set below keep whatever they held before.
        Dim shz8perFhyo5Kani As Shz8perFhyo5KaniData.T_Shz8perFhyo5KaniRow = dataResultDs.Shz8perFhyo5Kani.T_Shz8perFhyo5Kani(0)
        ' The source row is also read at index 0 and must exist. It is only read, never changed,
        ' so this routine can run again on the same data with the same result.
        Dim shztmpFhyo5_2kani As Shz8perFhyo5_2KaniData.T_Shz8perFhyo5_2KaniRow = dataResultDs.Shz8perFhyo52Kani.T_Shz8perFhyo5_2Kani(0)

        ' The IDs are overwritten first. Every later step takes a source column numbered n and
        ' writes the target column with the same number, e.g. NFhyo5_2Kingaku12C goes into
        ' NFhyo5Shouhizei12, even where the target names change.
        shz8perFhyo5Kani.NJimushoID = shztmpFhyo5_2kani.NJimushoID
        shz8perFhyo5Kani.NNaibuID = shztmpFhyo5_2kani.NNaibuID

        shz8perFhyo5Kani.NFhyo5Kingaku1 = shztmpFhyo5_2kani.NFhyo5_2Kingaku1C
        ' Amount 1 carries its Kbn flag across, but amounts 2 to 5 below are copied without one,
        ' so any Kbn columns the target has for 2 to 5 are left untouched.
        shz8perFhyo5Kani.NFhyo5Kingaku1Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku1CKbn

        shz8perFhyo5Kani.NFhyo5Kingaku2 = shztmpFhyo5_2kani.NFhyo5_2Kingaku2C
        shz8perFhyo5Kani.NFhyo5Kingaku3 = shztmpFhyo5_2kani.NFhyo5_2Kingaku3C
        shz8perFhyo5Kani.NFhyo5Kingaku4 = shztmpFhyo5_2kani.NFhyo5_2Kingaku4C
        shz8perFhyo5Kani.NFhyo5Kingaku5 = shztmpFhyo5_2kani.NFhyo5_2Kingaku5C

        '20150622 消費税申告書（一般用）Ver24対応 Mod Start
        shz8perFhyo5Kani.NFhyo5KazeiUriage6 = shztmpFhyo5_2kani.NFhyo5_2Kingaku6C
        ' Item 6 copies both its amount and its Kbn. The target name changes from Kingaku to
        ' KazeiUriage at this point, while the source keeps Kingaku6C.
        shz8perFhyo5Kani.NFhyo5KazeiUriage6Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku6CKbn
		'20150622 消費税申告書（一般用）Ver24対応 Mod End

        shz8perFhyo5Kani.NFhyo5KazeiUriage7 = shztmpFhyo5_2kani.NFhyo5_2Kingaku7C
        ' Items 7 to 11 each copy three values: the amount from the C column, a ratio from the
        ' DWariai column into UriageRate, and the ratio's Kbn. No Kbn is copied for these amounts
        ' themselves.
        shz8perFhyo5Kani.NFhyo5UriageRate7 = shztmpFhyo5_2kani.NFhyo5_2Kingaku7DWariai
        shz8perFhyo5Kani.NFhyo5UriageRate7Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku7DWariaiKbn
        shz8perFhyo5Kani.NFhyo5KazeiUriage8 = shztmpFhyo5_2kani.NFhyo5_2Kingaku8C
        shz8perFhyo5Kani.NFhyo5UriageRate8 = shztmpFhyo5_2kani.NFhyo5_2Kingaku8DWariai
        shz8perFhyo5Kani.NFhyo5UriageRate8Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku8DWariaiKbn
        shz8perFhyo5Kani.NFhyo5KazeiUriage9 = shztmpFhyo5_2kani.NFhyo5_2Kingaku9C
        shz8perFhyo5Kani.NFhyo5UriageRate9 = shztmpFhyo5_2kani.NFhyo5_2Kingaku9DWariai
        shz8perFhyo5Kani.NFhyo5UriageRate9Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku9DWariaiKbn
        shz8perFhyo5Kani.NFhyo5KazeiUriage10 = shztmpFhyo5_2kani.NFhyo5_2Kingaku10C
        shz8perFhyo5Kani.NFhyo5UriageRate10 = shztmpFhyo5_2kani.NFhyo5_2Kingaku10DWariai
        shz8perFhyo5Kani.NFhyo5UriageRate10Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku10DWariaiKbn
        shz8perFhyo5Kani.NFhyo5KazeiUriage11 = shztmpFhyo5_2kani.NFhyo5_2Kingaku11C
        shz8perFhyo5Kani.NFhyo5UriageRate11 = shztmpFhyo5_2kani.NFhyo5_2Kingaku11DWariai
        shz8perFhyo5Kani.NFhyo5UriageRate11Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku11DWariaiKbn
        ' Item 12 copies only its amount, while items 13 to 17 also copy a Kbn. The target names
        ' switch to Shouhizei for this range.
        shz8perFhyo5Kani.NFhyo5Shouhizei12 = shztmpFhyo5_2kani.NFhyo5_2Kingaku12C
        shz8perFhyo5Kani.NFhyo5Shouhizei13 = shztmpFhyo5_2kani.NFhyo5_2Kingaku13C
        shz8perFhyo5Kani.NFhyo5Shouhizei13Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku13CKbn
        shz8perFhyo5Kani.NFhyo5Shouhizei14 = shztmpFhyo5_2kani.NFhyo5_2Kingaku14C
        shz8perFhyo5Kani.NFhyo5Shouhizei14Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku14CKbn
        shz8perFhyo5Kani.NFhyo5Shouhizei15 = shztmpFhyo5_2kani.NFhyo5_2Kingaku15C
        shz8perFhyo5Kani.NFhyo5Shouhizei15Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku15CKbn
        shz8perFhyo5Kani.NFhyo5Shouhizei16 = shztmpFhyo5_2kani.NFhyo5_2Kingaku16C
        shz8perFhyo5Kani.NFhyo5Shouhizei16Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku16CKbn
        shz8perFhyo5Kani.NFhyo5Shouhizei17 = shztmpFhyo5_2kani.NFhyo5_2Kingaku17C
        shz8perFhyo5Kani.NFhyo5Shouhizei17Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku17CKbn
        ' From item 18 on, the target names switch to Sanshutsu, and each item copies both its
        ' amount and its Kbn.
        shz8perFhyo5Kani.NFhyo5Sanshutsu18 = shztmpFhyo5_2kani.NFhyo5_2Kingaku18C
        shz8perFhyo5Kani.NFhyo5Sanshutsu18Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku18CKbn
        shz8perFhyo5Kani.NFhyo5Sanshutsu19 = shztmpFhyo5_2kani.NFhyo5_2Kingaku19C
        shz8perFhyo5Kani.NFhyo5Sanshutsu19Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku19CKbn
        ' Item 19 has one extra value: the source column Kingaku19DMinashi goes into the target
        ' column Sanshutsu19MinashiKbn.
        shz8perFhyo5Kani.NFhyo5Sanshutsu19MinashiKbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku19DMinashi
        shz8perFhyo5Kani.NFhyo5Sanshutsu20 = shztmpFhyo5_2kani.NFhyo5_2Kingaku20C
        shz8perFhyo5Kani.NFhyo5Sanshutsu20Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku20CKbn
        shz8perFhyo5Kani.NFhyo5Sanshutsu21 = shztmpFhyo5_2kani.NFhyo5_2Kingaku21C
        shz8perFhyo5Kani.NFhyo5Sanshutsu21Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku21CKbn
        shz8perFhyo5Kani.NFhyo5Sanshutsu22 = shztmpFhyo5_2kani.NFhyo5_2Kingaku22C
        shz8perFhyo5Kani.NFhyo5Sanshutsu22Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku22CKbn
        shz8perFhyo5Kani.NFhyo5Sanshutsu23 = shztmpFhyo5_2kani.NFhyo5_2Kingaku23C
        shz8perFhyo5Kani.NFhyo5Sanshutsu23Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku23CKbn
        shz8perFhyo5Kani.NFhyo5Sanshutsu24 = shztmpFhyo5_2kani.NFhyo5_2Kingaku24C
        shz8perFhyo5Kani.NFhyo5Sanshutsu24Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku24CKbn
        shz8perFhyo5Kani.NFhyo5Sanshutsu25 = shztmpFhyo5_2kani.NFhyo5_2Kingaku25C
        shz8perFhyo5Kani.NFhyo5Sanshutsu25Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku25CKbn
        shz8perFhyo5Kani.NFhyo5Sanshutsu26 = shztmpFhyo5_2kani.NFhyo5_2Kingaku26C
        shz8perFhyo5Kani.NFhyo5Sanshutsu26Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku26CKbn
        shz8perFhyo5Kani.NFhyo5Sanshutsu27 = shztmpFhyo5_2kani.NFhyo5_2Kingaku27C
        shz8perFhyo5Kani.NFhyo5Sanshutsu27Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku27CKbn
        shz8perFhyo5Kani.NFhyo5Sanshutsu28 = shztmpFhyo5_2kani.NFhyo5_2Kingaku28C
        shz8perFhyo5Kani.NFhyo5Sanshutsu28Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku28CKbn
        shz8perFhyo5Kani.NFhyo5Sanshutsu29 = shztmpFhyo5_2kani.NFhyo5_2Kingaku29C
        shz8perFhyo5Kani.NFhyo5Sanshutsu29Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku29CKbn
        ' Item 30 carries a selection as well as an amount. Keisanshiki30D and its Kbn go into the
        ' Select columns, then 30C and its Kbn go into the amount columns. Each assignment writes
        ' a different column, so their order does not change the result.
        shz8perFhyo5Kani.NFhyo5Sanshutsu30Select = shztmpFhyo5_2kani.NFhyo5_2Keisanshiki30D
        shz8perFhyo5Kani.NFhyo5Sanshutsu30SelectKbn = shztmpFhyo5_2kani.NFhyo5_2Keisanshiki30DKbn
        shz8perFhyo5Kani.NFhyo5Sanshutsu30 = shztmpFhyo5_2kani.NFhyo5_2Kingaku30C
        shz8perFhyo5Kani.NFhyo5Sanshutsu30Kbn = shztmpFhyo5_2kani.NFhyo5_2Kingaku30CKbn
    End Sub
    '----- ADD 2015.08.31 Start【会報2015年10月号】軽減税率（別表7）
    ''' <summary>
    ''' 消費税８％用 事業分の消費税額等及び地方消費税額等（第３号様式付表１）
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks>
    ''' 消費税８％用に計算処理を行った場合に使用します
    ''' </remarks>
    Private Sub Set8PerJigyoKazeiDataFromJigyoKazei(ByVal usercontext As UserContextData)

        ' The source is row 0 of T_ShzJigyoKazei, read by fixed index. An empty source table makes
        ' the indexer throw here, before the 8% table has been touched, because creating the new
        ' row below does not change the table.
        Dim JigyoKazeiUData = dataResultDs.ShzJigyoKazei.T_ShzJigyoKazei(0)

        ' The new row is detached and is only added to the table after row 0 has been removed. It
        ' is appended at the end, so afterwards index 0 holds a previously existing row rather
        ' than this one. If the target table has no rows, nothing is removed and this row is added.
        Dim JigyoKazeiDataRow = dataResultDs.Shz8perJigyoKazei.T_Shz8perJigyoKazei.NewT_Shz8perJigyoKazeiRow

        ' Inside the With block, a leading dot reads from the source row. A and B columns go to
        ' the same letter on the target, while each source C column goes to the D column of the
        ' same number, e.g. NJigyoKazei1C goes into NJigyoKazei1D.
        With JigyoKazeiUData

            JigyoKazeiDataRow.NJimushoID() = .NJimushoID
            ' Unlike the Fhyo5 routine, this one fills a fresh row, so any target column not
            ' assigned here starts from its schema default instead of a previous value.
            ' NJigyoKazeiZeiTekiyoKbn is set to the constant "0" rather than copied, so every row
            ' built here gets that value whatever the source holds.
            JigyoKazeiDataRow.NNaibuID() = .NNaibuID
			
			'----- ADD 2016.03.02 Start【第３号様式付表１の旧→新様式の転換処理について】
			'新様式項目のデフォルト設定追加（消費税及び地方消費税の課税標準となる額　工事進行基準による筆頭出力列）
			JigyoKazeiDataRow.NJigyoKazeiZeiTekiyoKbn() = "0"   '0：消費税ＮＯ１と消費税ＮＯ２が一致　1：一致しない
			'----- ADD 2016.03.02 End【第３号様式付表１の旧→新様式の転換処理について】
			
            JigyoKazeiDataRow.NJigyoKazei1A() = .NJigyoKazei1A      '84   1-A
            JigyoKazeiDataRow.NJigyoKazei1B() = .NJigyoKazei1B
            ' This routine assigns no target C column; the source's C value lands only in D.
            JigyoKazeiDataRow.NJigyoKazei1D() = .NJigyoKazei1C      '179

            ' Items 2, 5, 6, 15, 18, 22 and 24 copy only their A column, and items 10, 16 and 17
            ' copy A and C without B.
            JigyoKazeiDataRow.NJigyoKazei2A() = .NJigyoKazei2A      '34   2-A

            JigyoKazeiDataRow.NJigyoKazei3A() = .NJigyoKazei3A      '84   3-A
            JigyoKazeiDataRow.NJigyoKazei3B() = .NJigyoKazei3B
            JigyoKazeiDataRow.NJigyoKazei3D() = .NJigyoKazei3C      '80   3-C

            ' Items 4 and 7 are not assigned anywhere in this routine, so on the new row those
            ' columns keep their defaults from the table schema.
            JigyoKazeiDataRow.NJigyoKazei5A() = .NJigyoKazei5A      '91   5-A

            JigyoKazeiDataRow.NJigyoKazei6A() = .NJigyoKazei6A      '16   6-A

            JigyoKazeiDataRow.NJigyoKazei8A() = .NJigyoKazei8A      '21   8-A
            JigyoKazeiDataRow.NJigyoKazei8B() = .NJigyoKazei8B
            JigyoKazeiDataRow.NJigyoKazei8D() = .NJigyoKazei8C      '17   8-C

            JigyoKazeiDataRow.NJigyoKazei9A() = .NJigyoKazei9A      '18   9-A
            JigyoKazeiDataRow.NJigyoKazei9B() = .NJigyoKazei9B
            JigyoKazeiDataRow.NJigyoKazei9D() = .NJigyoKazei9C      '16   9-C

            JigyoKazeiDataRow.NJigyoKazei10A() = .NJigyoKazei10A    '12  10-A
            JigyoKazeiDataRow.NJigyoKazei10D() = .NJigyoKazei10C    '19  10-C

            JigyoKazeiDataRow.NJigyoKazei11A() = .NJigyoKazei11A    '12  11-A
            JigyoKazeiDataRow.NJigyoKazei11B() = .NJigyoKazei11B
            JigyoKazeiDataRow.NJigyoKazei11D() = .NJigyoKazei11C    '15  11-C

            JigyoKazeiDataRow.NJigyoKazei12A() = .NJigyoKazei12A    ' 7  12-A
            JigyoKazeiDataRow.NJigyoKazei12B() = .NJigyoKazei12B
            JigyoKazeiDataRow.NJigyoKazei12D() = .NJigyoKazei12C

            JigyoKazeiDataRow.NJigyoKazei13A() = .NJigyoKazei13A    '20  13-A
            JigyoKazeiDataRow.NJigyoKazei13B() = .NJigyoKazei13B
            JigyoKazeiDataRow.NJigyoKazei13D() = .NJigyoKazei13C    ' 8  13-C

            JigyoKazeiDataRow.NJigyoKazei14A() = .NJigyoKazei14A    '84  14-A
            JigyoKazeiDataRow.NJigyoKazei14B() = .NJigyoKazei14B
            JigyoKazeiDataRow.NJigyoKazei14D() = .NJigyoKazei14C    '79  14-C

            JigyoKazeiDataRow.NJigyoKazei15A() = .NJigyoKazei15A    '34  15-A

            JigyoKazeiDataRow.NJigyoKazei16A() = .NJigyoKazei16A    '83  16-A
            JigyoKazeiDataRow.NJigyoKazei16D() = .NJigyoKazei16C    '96  16-C

            JigyoKazeiDataRow.NJigyoKazei17A() = .NJigyoKazei17A    '15  17-A
            JigyoKazeiDataRow.NJigyoKazei17D() = .NJigyoKazei17C    '13  17-C

            '20160610 修正START【会報2016年08月号】消費税８％用申告書対応（別表11（一）付表四）
            JigyoKazeiDataRow.NJigyoKazei18A() = .NJigyoKazei18A    '12  18-A
            '20160610 修正END【会報2016年08月号】消費税８％用申告書対応（別表11（一）付表四）

            JigyoKazeiDataRow.NJigyoKazei19A() = .NJigyoKazei19A    '10   19-A
            JigyoKazeiDataRow.NJigyoKazei19B() = .NJigyoKazei19B
            JigyoKazeiDataRow.NJigyoKazei19D() = .NJigyoKazei19C    ' 8  19-C

            JigyoKazeiDataRow.NJigyoKazei20A() = .NJigyoKazei20A    '51  20-A
            JigyoKazeiDataRow.NJigyoKazei20B() = .NJigyoKazei20B
            JigyoKazeiDataRow.NJigyoKazei20D() = .NJigyoKazei20C    '52  20-C

            JigyoKazeiDataRow.NJigyoKazei21A() = .NJigyoKazei21A    '37  21-A
            JigyoKazeiDataRow.NJigyoKazei21B() = .NJigyoKazei21B
            JigyoKazeiDataRow.NJigyoKazei21D() = .NJigyoKazei21C    '17  21-C

            JigyoKazeiDataRow.NJigyoKazei22A() = .NJigyoKazei22A    '35   22-A

            JigyoKazeiDataRow.NJigyoKazei23A() = .NJigyoKazei23A    '28   23-A
            JigyoKazeiDataRow.NJigyoKazei23B() = .NJigyoKazei23B
            JigyoKazeiDataRow.NJigyoKazei23D() = .NJigyoKazei23C    '32   23-C

            JigyoKazeiDataRow.NJigyoKazei24A() = .NJigyoKazei24A    ' 5   24-A

            '名称追加
            JigyoKazeiDataRow.NJigyoKazeiName25() = .NJigyoKazeiName25
            ' Items 25 to 30 also copy a name column alongside their A, B and C values. Item 31
            ' below copies values only.
            JigyoKazeiDataRow.NJigyoKazei25A() = .NJigyoKazei25A    ' 7   25-A
            JigyoKazeiDataRow.NJigyoKazei25B() = .NJigyoKazei25B
            JigyoKazeiDataRow.NJigyoKazei25D() = .NJigyoKazei25C    ' 6   25-C

            '名称追加
            JigyoKazeiDataRow.NJigyoKazeiName26() = .NJigyoKazeiName26
            JigyoKazeiDataRow.NJigyoKazei26A() = .NJigyoKazei26A    '30   26-A
            JigyoKazeiDataRow.NJigyoKazei26B() = .NJigyoKazei26B
            JigyoKazeiDataRow.NJigyoKazei26D() = .NJigyoKazei26C    '17   26-C

            '名称追加
            JigyoKazeiDataRow.NJigyoKazeiName27() = .NJigyoKazeiName27
            JigyoKazeiDataRow.NJigyoKazei27A() = .NJigyoKazei27A    '27   27-A
            JigyoKazeiDataRow.NJigyoKazei27B() = .NJigyoKazei27B
            JigyoKazeiDataRow.NJigyoKazei27D() = .NJigyoKazei27C    '80  27-C

            '名称追加
            JigyoKazeiDataRow.NJigyoKazeiName28() = .NJigyoKazeiName28
            JigyoKazeiDataRow.NJigyoKazei28A() = .NJigyoKazei28A    '32   28-A
            JigyoKazeiDataRow.NJigyoKazei28B() = .NJigyoKazei28B
            JigyoKazeiDataRow.NJigyoKazei28D() = .NJigyoKazei28C    '55   28-C

            '名称追加
            JigyoKazeiDataRow.NJigyoKazeiName29() = .NJigyoKazeiName29
            JigyoKazeiDataRow.NJigyoKazei29A() = .NJigyoKazei29A    '42   29-A
            JigyoKazeiDataRow.NJigyoKazei29B() = .NJigyoKazei29B
            JigyoKazeiDataRow.NJigyoKazei29D() = .NJigyoKazei29C    '     29-C

            '名称追加
            JigyoKazeiDataRow.NJigyoKazeiName30() = .NJigyoKazeiName30
            JigyoKazeiDataRow.NJigyoKazei30A() = .NJigyoKazei30A    '32   30-A
            JigyoKazeiDataRow.NJigyoKazei30B() = .NJigyoKazei30B
            JigyoKazeiDataRow.NJigyoKazei30D() = .NJigyoKazei30C    '55   30-C

            JigyoKazeiDataRow.NJigyoKazei31A() = .NJigyoKazei31A    '35   31-A
            JigyoKazeiDataRow.NJigyoKazei31B() = .NJigyoKazei31B
            JigyoKazeiDataRow.NJigyoKazei31D() = .NJigyoKazei31C    '56   31-C


            ' The update user ID is the only value taken from the caller's context rather than
            ' from the source row, and it is the last column set. After this, Rows.RemoveAt takes
            ' the table's first row out of the collection instead of marking it Deleted, so the
            ' table keeps no deleted-row record for it. The new row is then added with RowState
            ' Added.
            JigyoKazeiDataRow.NLastUpdateUserID = usercontext.User.UserID

        End With

        'select部では最初の列に処理中データが入っており、それ以降は既存データのため、削除
        If dataResultDs.Shz8perJigyoKazei.T_Shz8perJigyoKazei.Rows.Count > 0 Then dataResultDs.Shz8perJigyoKazei.T_Shz8perJigyoKazei.Rows.RemoveAt(0)
        'データの設定
        dataResultDs.Shz8perJigyoKazei.T_Shz8perJigyoKazei.AddT_Shz8perJigyoKazeiRow(JigyoKazeiDataRow)

    End Sub
    '20140909 消費税申告書（一般用）Ver22(H25.7.8～)対応_##2 Add End
End Class
