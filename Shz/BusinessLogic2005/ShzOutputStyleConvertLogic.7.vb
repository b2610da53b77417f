' Copies one form's field values, row by row from 1 to 30, between tables that hold one value per
' row number and a T_Shz8perFhyo5_2Kani row that has A, B, C and D columns for each row number,
' all inside the shared dataResultDs. Set8PerFuhyo52DataFrom8PerFuhyo5 first calls
' Clear8PerFuhyo4Data. It then reads row 0 of T_Shz8perFhyo5Kani and writes each value into column
' C of row 0 of T_Shz8perFhyo5_2Kani, setting columns A, B and D to null.
' SetFuhyo5DataFrom8PerFuhyo52 goes the other way, reading column B plus the D-side rate and
' formula columns and writing into T_ShzFhyo5Kani, which is not the table the first method reads.
' Neither method adds rows, so each table it uses must already hold a row at index 0, and Option
' Strict Off lets every assignment convert between column types implicitly.
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic.DataSetExtensions
Imports Jalnorex.Ixvorio.Framework.DataAccess

Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits  Framework.BusinessLogic.BusinessLogicBase

#Region " メンバー変数 "

#End Region

#Region " スタイル → 計算挿入付スタイル 帳票・表 "

#Region "８％・様式第五号の二（一）、24MICROの帳票課税期間、帳票種類"

#Region " 様式第五号の二（一）の行データ作成 "

    ''' <summary>
    ''' 様式第五号の二（一）のデータセットをもとに申告サマリの行データを作成する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <remarks></remarks>
    Private Sub Set8PerFuhyo52DataFrom8PerFuhyo5(ByVal userContext As  UserContextData)
        ' Clear8PerFuhyo4Data is called before any row is read, and it is the only place
        ' userContext is used; the copying below does not depend on the user.
        Me.Clear8PerFuhyo4Data(userContext)
        Dim row As  Shz8perFhyo5_2KaniData.T_Shz8perFhyo5_2KaniRow
        ' Only the first row of each table is used. If T_Shz8perFhyo5Kani has no rows, the (0)
        ' index throws IndexOutOfRangeException rather than copying nothing.
        Dim rowOrigin As  Shz8perFhyo5KaniData.T_Shz8perFhyo5KaniRow = dataResultDs.Shz8perFhyo5Kani.T_Shz8perFhyo5Kani(0)
        ' The target row is edited in place and never created here. Any column this method does
        ' not assign, such as Kbn columns for rows that get none below, keeps whatever value it
        ' already had.
        row = dataResultDs.Shz8perFhyo52Kani.T_Shz8perFhyo5_2Kani(0)

        '情報
        row.NJimushoID = rowOrigin.NJimushoID                                               '事務所ID
        ' Both ID columns are copied unchanged, so the target row carries the same NJimushoID and
        ' NNaibuID pair as the source.
        row.NNaibuID = rowOrigin.NNaibuID                                                   '内部ID

        '１欄
        row.SetFhyo5_2Kingaku1ANull()
        ' Every row number below follows one pattern: the source value goes to column C, columns
        ' A, B and D are set to null, and any A/B Kbn flags written are forced to False. For
        ' example, a source NFhyo5Kingaku1 of 500000 leaves 1A, 1B and 1D null and sets 1C to
        ' 500000.
        row.Fhyo5_2Kingaku1AKbn = False
        row.SetFhyo5_2Kingaku1BNull()
        row.Fhyo5_2Kingaku1BKbn = False
        ' Row 1 copies both the amount and its Kbn into C. The same amount-plus-Kbn pair is copied
        ' for row 6 and for rows 13 to 30.
        row.NFhyo5_2Kingaku1C = rowOrigin.NFhyo5Kingaku1                                    '金額
        row.NFhyo5_2Kingaku1CKbn = rowOrigin.NFhyo5Kingaku1Kbn                              '金額区分
        row.SetFhyo5_2Kingaku1DNull()
        '2欄
        row.SetFhyo5_2Kingaku2ANull()
        ' Rows 2 to 5 write no Kbn at all, only the amount into C, so any Kbn columns for these
        ' rows are left untouched.
        row.SetFhyo5_2Kingaku2BNull()
        row.NFhyo5_2Kingaku2C = rowOrigin.NFhyo5Kingaku2                                    '金額
        row.SetFhyo5_2Kingaku2DNull()
        '3欄
        row.SetFhyo5_2Kingaku3ANull()
        row.SetFhyo5_2Kingaku3BNull()
        row.NFhyo5_2Kingaku3C = rowOrigin.NFhyo5Kingaku3                                    '金額
        row.SetFhyo5_2Kingaku3DNull()
        '4欄
        row.SetFhyo5_2Kingaku4ANull()
        row.SetFhyo5_2Kingaku4BNull()
        row.NFhyo5_2Kingaku4C = rowOrigin.NFhyo5Kingaku4                                    '金額
        row.SetFhyo5_2Kingaku4DNull()
        '5欄
        row.SetFhyo5_2Kingaku5ANull()
        row.SetFhyo5_2Kingaku5BNull()
        row.NFhyo5_2Kingaku5C = rowOrigin.NFhyo5Kingaku5                                    '金額
        row.SetFhyo5_2Kingaku5DNull()
        '6欄
        row.SetFhyo5_2Kingaku6ANull()
        row.Fhyo5_2Kingaku6AKbn = False
        row.SetFhyo5_2Kingaku6BNull()
        row.Fhyo5_2Kingaku6BKbn = False
        ' The mapping follows the row number, not the source column name: NFhyo5KazeiUriage6
        ' becomes the row 6 C amount, together with its Kbn.
        row.NFhyo5_2Kingaku6C = rowOrigin.NFhyo5KazeiUriage6                                '金額
        row.NFhyo5_2Kingaku6CKbn = rowOrigin.NFhyo5KazeiUriage6Kbn                          '金額区分
        row.SetFhyo5_2Kingaku6DNull()

        '7欄＝5×4／3月照会KEY1716

        '7欄
        row.SetFhyo5_2Kingaku7ANull()
        row.SetFhyo5_2Kingaku7BNull()
        ' Rows 7 to 11 copy the amount into C without any Kbn; only the rate that follows carries
        ' a Kbn.
        row.NFhyo5_2Kingaku7C = rowOrigin.NFhyo5KazeiUriage7                                '金額
        row.SetFhyo5_2Kingaku7DNull()

        ' For rows 7 to 11, column D carries the source rate in its Wariai column while the D
        ' amount itself stays null. After the call, the row holds the amount in C and the rate in
        ' D.
        row.NFhyo5_2Kingaku7DWariai = rowOrigin.NFhyo5UriageRate7                           '割合
        row.NFhyo5_2Kingaku7DWariaiKbn = rowOrigin.NFhyo5UriageRate7Kbn                     '割合区分

        '8欄
        row.SetFhyo5_2Kingaku8ANull()
        row.SetFhyo5_2Kingaku8BNull()

        row.NFhyo5_2Kingaku8C = rowOrigin.NFhyo5KazeiUriage8                                '金額
        row.SetFhyo5_2Kingaku8DNull()

        ' The row 8 rate and its Kbn follow the same D-side Wariai placement as row 7. Row 8's D
        ' amount was nulled just above.
        row.NFhyo5_2Kingaku8DWariai = rowOrigin.NFhyo5UriageRate8                           '割合
        row.NFhyo5_2Kingaku8DWariaiKbn = rowOrigin.NFhyo5UriageRate8Kbn                     '割合区分

        '9欄
        row.SetFhyo5_2Kingaku9ANull()
        row.SetFhyo5_2Kingaku9BNull()

        row.NFhyo5_2Kingaku9C = rowOrigin.NFhyo5KazeiUriage9                                '金額
        row.SetFhyo5_2Kingaku9DNull()

        ' The row 9 rate follows the same placement, into 9DWariai with its Kbn.
        row.NFhyo5_2Kingaku9DWariai = rowOrigin.NFhyo5UriageRate9                           '割合
        row.NFhyo5_2Kingaku9DWariaiKbn = rowOrigin.NFhyo5UriageRate9Kbn                     '割合区分

        '10欄
        row.SetFhyo5_2Kingaku10ANull()
        row.SetFhyo5_2Kingaku10BNull()

        row.NFhyo5_2Kingaku10C = rowOrigin.NFhyo5KazeiUriage10                              '金額
        row.SetFhyo5_2Kingaku10DNull()

        ' The row 10 rate follows the same placement, into 10DWariai with its Kbn.
        row.NFhyo5_2Kingaku10DWariai = rowOrigin.NFhyo5UriageRate10                         '割合
        row.NFhyo5_2Kingaku10DWariaiKbn = rowOrigin.NFhyo5UriageRate10Kbn                   '割合区分

        '11欄
        row.SetFhyo5_2Kingaku11ANull()
        row.SetFhyo5_2Kingaku11BNull()

        row.NFhyo5_2Kingaku11C = rowOrigin.NFhyo5KazeiUriage11                              '金額
        row.SetFhyo5_2Kingaku11DNull()

        ' The row 11 rate is the last D-side Wariai value; rows from 12 on carry no rate.
        row.NFhyo5_2Kingaku11DWariai = rowOrigin.NFhyo5UriageRate11                         '割合
        row.NFhyo5_2Kingaku11DWariaiKbn = rowOrigin.NFhyo5UriageRate11Kbn                   '割合区分

        '12欄
        row.SetFhyo5_2Kingaku12ANull()
        row.SetFhyo5_2Kingaku12BNull()
        ' Row 12 copies the amount only. Unlike rows 13 to 17, which take values from the same
        ' Shouhizei group, it writes no A/B flags and no Kbn.
        row.NFhyo5_2Kingaku12C = rowOrigin.NFhyo5Shouhizei12                                '金額
        row.SetFhyo5_2Kingaku12DNull()

        '13欄
        row.SetFhyo5_2Kingaku13ANull()
        row.Fhyo5_2Kingaku13AKbn = False
        row.SetFhyo5_2Kingaku13BNull()
        row.Fhyo5_2Kingaku13BKbn = False
        ' Rows 13 to 17 take their values from the source's Shouhizei columns. Each writes amount
        ' and Kbn into C and sets both A and B flags to False.
        row.NFhyo5_2Kingaku13C = rowOrigin.NFhyo5Shouhizei13                                '金額
        row.NFhyo5_2Kingaku13CKbn = rowOrigin.NFhyo5Shouhizei13Kbn                          '金額区分

        row.SetFhyo5_2Kingaku13DNull()

        '14欄
        row.SetFhyo5_2Kingaku14ANull()
        row.Fhyo5_2Kingaku14AKbn = False
        row.SetFhyo5_2Kingaku14BNull()
        row.Fhyo5_2Kingaku14BKbn = False
        row.NFhyo5_2Kingaku14C = rowOrigin.NFhyo5Shouhizei14                                '金額
        row.NFhyo5_2Kingaku14CKbn = rowOrigin.NFhyo5Shouhizei14Kbn                          '金額区分
        row.SetFhyo5_2Kingaku14DNull()

        '15欄
        row.SetFhyo5_2Kingaku15ANull()
        row.Fhyo5_2Kingaku15AKbn = False
        row.SetFhyo5_2Kingaku15BNull()
        row.Fhyo5_2Kingaku15BKbn = False
        row.NFhyo5_2Kingaku15C = rowOrigin.NFhyo5Shouhizei15                                '金額
        row.NFhyo5_2Kingaku15CKbn = rowOrigin.NFhyo5Shouhizei15Kbn                          '金額区分
        row.SetFhyo5_2Kingaku15DNull()

        '16欄
        row.SetFhyo5_2Kingaku16ANull()
        row.Fhyo5_2Kingaku16AKbn = False
        row.SetFhyo5_2Kingaku16BNull()
        row.Fhyo5_2Kingaku16BKbn = False
        row.NFhyo5_2Kingaku16C = rowOrigin.NFhyo5Shouhizei16                                '金額
        row.NFhyo5_2Kingaku16CKbn = rowOrigin.NFhyo5Shouhizei16Kbn                          '金額区分
        row.SetFhyo5_2Kingaku16DNull()

        '17欄
        row.SetFhyo5_2Kingaku17ANull()
        row.Fhyo5_2Kingaku17AKbn = False
        row.SetFhyo5_2Kingaku17BNull()
        row.Fhyo5_2Kingaku17BKbn = False
        row.NFhyo5_2Kingaku17C = rowOrigin.NFhyo5Shouhizei17                                '金額
        row.NFhyo5_2Kingaku17CKbn = rowOrigin.NFhyo5Shouhizei17Kbn                          '金額区分
        row.SetFhyo5_2Kingaku17DNull()

        '18欄
        row.SetFhyo5_2Kingaku18ANull()
        row.Fhyo5_2Kingaku18AKbn = False
        row.SetFhyo5_2Kingaku18BNull()
        row.Fhyo5_2Kingaku18BKbn = False
        ' Rows 18 to 30 take their values from the source's Sanshutsu columns, each with amount
        ' and Kbn into C.
        row.NFhyo5_2Kingaku18C = rowOrigin.NFhyo5Sanshutsu18                                '金額
        row.NFhyo5_2Kingaku18CKbn = rowOrigin.NFhyo5Sanshutsu18Kbn                          '金額区分
        row.SetFhyo5_2Kingaku18DNull()

        '19欄
        row.SetFhyo5_2Kingaku19AMinashiNull()
        ' Row 19 has an extra Minashi column beside each of A, B, C and D. The A, B and D Minashi
        ' columns are nulled together with their amounts.
        row.SetFhyo5_2Kingaku19ANull()
        row.Fhyo5_2Kingaku19AKbn = False
        row.SetFhyo5_2Kingaku19BMinashiNull()
        row.SetFhyo5_2Kingaku19BNull()
        row.Fhyo5_2Kingaku19BKbn = False

        ' The source column NFhyo5Sanshutsu19MinashiKbn is copied into the C Minashi column as it
        ' stands. Option Strict Off allows the assignment even if the two column types differ.
        row.NFhyo5_2Kingaku19CMinashi = rowOrigin.NFhyo5Sanshutsu19MinashiKbn              '未入力
        row.NFhyo5_2Kingaku19C = rowOrigin.NFhyo5Sanshutsu19                                '金額
        row.NFhyo5_2Kingaku19CKbn = rowOrigin.NFhyo5Sanshutsu19Kbn                          '金額区分
        row.SetFhyo5_2Kingaku19DMinashiNull()
        row.SetFhyo5_2Kingaku19DNull()

        '20欄
        row.SetFhyo5_2Kingaku20ANull()
        row.Fhyo5_2Kingaku20AKbn = False
        row.SetFhyo5_2Kingaku20BNull()
        row.Fhyo5_2Kingaku20BKbn = False
        row.NFhyo5_2Kingaku20C = rowOrigin.NFhyo5Sanshutsu20                                '金額
        row.NFhyo5_2Kingaku20CKbn = rowOrigin.NFhyo5Sanshutsu20Kbn                          '金額区分
        row.SetFhyo5_2Kingaku20DNull()

        '21欄
        row.SetFhyo5_2Kingaku21ANull()
        row.Fhyo5_2Kingaku21AKbn = False
        row.SetFhyo5_2Kingaku21BNull()
        row.Fhyo5_2Kingaku21BKbn = False
        row.NFhyo5_2Kingaku21C = rowOrigin.NFhyo5Sanshutsu21                                '金額
        row.NFhyo5_2Kingaku21CKbn = rowOrigin.NFhyo5Sanshutsu21Kbn                          '金額区分
        row.SetFhyo5_2Kingaku21DNull()

        '22欄
        row.SetFhyo5_2Kingaku22ANull()
        row.Fhyo5_2Kingaku22AKbn = False
        row.SetFhyo5_2Kingaku22BNull()
        row.Fhyo5_2Kingaku22BKbn = False
        row.NFhyo5_2Kingaku22C = rowOrigin.NFhyo5Sanshutsu22                                '金額
        row.NFhyo5_2Kingaku22CKbn = rowOrigin.NFhyo5Sanshutsu22Kbn                          '金額区分
        row.SetFhyo5_2Kingaku22DNull()

        '23欄
        row.SetFhyo5_2Kingaku23ANull()
        row.Fhyo5_2Kingaku23AKbn = False
        row.SetFhyo5_2Kingaku23BNull()
        row.Fhyo5_2Kingaku23BKbn = False
        row.NFhyo5_2Kingaku23C = rowOrigin.NFhyo5Sanshutsu23                                '金額
        row.NFhyo5_2Kingaku23CKbn = rowOrigin.NFhyo5Sanshutsu23Kbn                          '金額区分
        row.SetFhyo5_2Kingaku23DNull()

        '24欄
        row.SetFhyo5_2Kingaku24ANull()
        row.Fhyo5_2Kingaku24AKbn = False
        row.SetFhyo5_2Kingaku24BNull()
        row.Fhyo5_2Kingaku24BKbn = False
        row.NFhyo5_2Kingaku24C = rowOrigin.NFhyo5Sanshutsu24                                '金額
        row.NFhyo5_2Kingaku24CKbn = rowOrigin.NFhyo5Sanshutsu24Kbn                          '金額区分
        row.SetFhyo5_2Kingaku24DNull()

        '25欄
        row.SetFhyo5_2Kingaku25ANull()
        row.Fhyo5_2Kingaku25AKbn = False
        row.SetFhyo5_2Kingaku25BNull()
        row.Fhyo5_2Kingaku25BKbn = False
        row.NFhyo5_2Kingaku25C = rowOrigin.NFhyo5Sanshutsu25                                '金額
        row.NFhyo5_2Kingaku25CKbn = rowOrigin.NFhyo5Sanshutsu25Kbn                          '金額区分
        row.SetFhyo5_2Kingaku25DNull()

        '26欄
        row.SetFhyo5_2Kingaku26ANull()
        row.Fhyo5_2Kingaku26AKbn = False
        row.SetFhyo5_2Kingaku26BNull()
        row.Fhyo5_2Kingaku26BKbn = False
        row.NFhyo5_2Kingaku26C = rowOrigin.NFhyo5Sanshutsu26                                '金額
        row.NFhyo5_2Kingaku26CKbn = rowOrigin.NFhyo5Sanshutsu26Kbn                          '金額区分
        row.SetFhyo5_2Kingaku26DNull()

        '27欄
        row.SetFhyo5_2Kingaku27ANull()
        row.Fhyo5_2Kingaku27AKbn = False
        row.SetFhyo5_2Kingaku27BNull()
        row.Fhyo5_2Kingaku27BKbn = False
        row.NFhyo5_2Kingaku27C = rowOrigin.NFhyo5Sanshutsu27                                '金額
        row.NFhyo5_2Kingaku27CKbn = rowOrigin.NFhyo5Sanshutsu27Kbn                          '金額区分
        row.SetFhyo5_2Kingaku27DNull()

        '28欄
        row.SetFhyo5_2Kingaku28ANull()
        row.Fhyo5_2Kingaku28AKbn = False
        row.SetFhyo5_2Kingaku28BNull()
        row.Fhyo5_2Kingaku28BKbn = False
        row.NFhyo5_2Kingaku28C = rowOrigin.NFhyo5Sanshutsu28                                 '金額
        row.NFhyo5_2Kingaku28CKbn = rowOrigin.NFhyo5Sanshutsu28Kbn                          '金額区分
        row.SetFhyo5_2Kingaku28DNull()

        '29欄
        row.SetFhyo5_2Kingaku29ANull()
        row.Fhyo5_2Kingaku29AKbn = False
        row.SetFhyo5_2Kingaku29BNull()
        row.Fhyo5_2Kingaku29BKbn = False
        row.NFhyo5_2Kingaku29C = rowOrigin.NFhyo5Sanshutsu29                                '金額
        row.NFhyo5_2Kingaku29CKbn = rowOrigin.NFhyo5Sanshutsu29Kbn                          '金額区分
        row.SetFhyo5_2Kingaku29DNull()

        '30欄
        row.SetFhyo5_2Keisanshiki30ANull()
        ' Row 30 also has a Keisanshiki column per side. Keisanshiki A, B and C are nulled, and
        ' their flags are set to False together with the A/B amount flags.
        row.Fhyo5_2Keisanshiki30AKbn = False
        row.SetFhyo5_2Kingaku30ANull()
        row.Fhyo5_2Kingaku30AKbn = False
        row.SetFhyo5_2Keisanshiki30BNull()
        row.Fhyo5_2Keisanshiki30BKbn = False
        row.SetFhyo5_2Kingaku30BNull()
        row.Fhyo5_2Kingaku30BKbn = False
        row.SetFhyo5_2Keisanshiki30CNull()
        row.Fhyo5_2Keisanshiki30CKbn = False
        ' Row 30 keeps the C-column rule for its amount: NFhyo5Sanshutsu30 and its Kbn go into
        ' 30C.
        row.NFhyo5_2Kingaku30C = rowOrigin.NFhyo5Sanshutsu30                                  '金額
        row.NFhyo5_2Kingaku30CKbn = rowOrigin.NFhyo5Sanshutsu30Kbn                          '金額区分

        ' The source formula selection (NFhyo5Sanshutsu30Select) goes into the D-side Keisanshiki
        ' column, not C. The D amount is then nulled with its flag False, so after the call row 30
        ' holds the amount in C and the formula in D.
        row.NFhyo5_2Keisanshiki30D = rowOrigin.NFhyo5Sanshutsu30Select                        '計算式
        row.NFhyo5_2Keisanshiki30DKbn = rowOrigin.NFhyo5Sanshutsu30SelectKbn                  '計算式区分
        row.SetFhyo5_2Kingaku30DNull()
        row.Fhyo5_2Kingaku30DKbn = False
    End Sub

#End Region

#Region " 様式第五号（一－二）の行データ作成 "

    ''' <summary>
    ''' 様式第五号の二（一）のデータセットをもとに申告サマリの行データを作成する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFuhyo5DataFrom8PerFuhyo52()
        ' Reads row 0 of T_Shz8perFhyo5_2Kani and writes row 0 of T_ShzFhyo5Kani. Unlike the
        ' method above, it takes no userContext and does not call Clear8PerFuhyo4Data, and both
        ' rows must already exist or the (0) index throws.
        Dim rowOrigin As  Shz8perFhyo5_2KaniData.T_Shz8perFhyo5_2KaniRow = dataResultDs.Shz8perFhyo52Kani.T_Shz8perFhyo5_2Kani(0)
        ' The target here is T_ShzFhyo5Kani, not T_Shz8perFhyo5Kani, so this method does not write
        ' back into the table that Set8PerFuhyo52DataFrom8PerFuhyo5 reads.
        Dim row As  ShzFhyo5KaniData.T_ShzFhyo5KaniRow = dataResultDs.ShzFhyo5Kani.T_ShzFhyo5Kani(0)

        '情報
        row.NJimushoID = rowOrigin.NJimushoID                                               '事務所ID
        ' The ID pair is copied back unchanged, so the target row ends up matched to the source
        ' row by NJimushoID and NNaibuID.
        row.NNaibuID = rowOrigin.NNaibuID                                                   '内部ID

        ' Every amount in this method is read from column B. Set8PerFuhyo52DataFrom8PerFuhyo5
        ' writes column C and nulls B, so the values copied here are those present in column B
        ' when this runs, not the ones that method placed in C.
        row.NFhyo5Kingaku1 = rowOrigin.NFhyo5_2Kingaku1B                                    '５号修正（202409-項番223）'金額
        row.NFhyo5Kingaku1Kbn = rowOrigin.NFhyo5_2Kingaku1BKbn                              '金額区分

        '2欄
        row.NFhyo5Kingaku2 = rowOrigin.NFhyo5_2Kingaku2B                                    '金額
        '3欄
        row.NFhyo5Kingaku3 = rowOrigin.NFhyo5_2Kingaku3B                                    '金額
        '4欄
        row.NFhyo5Kingaku4 = rowOrigin.NFhyo5_2Kingaku4B                                    '金額
        '5欄
        row.NFhyo5Kingaku5 = rowOrigin.NFhyo5_2Kingaku5B                                    '金額
        '6欄
        row.NFhyo5KazeiUriage6 = rowOrigin.NFhyo5_2Kingaku6B                                '金額
        ' Row 6 copies its B-side Kbn along with the amount. Rows 2 to 5 above copy the amount
        ' only, leaving their Kbn in the target unchanged.
        row.NFhyo5KazeiUriage6Kbn = rowOrigin.NFhyo5_2Kingaku6BKbn                          '金額区分

        '7欄＝5×4／3月照会KEY1716

        '7欄
        row.NFhyo5KazeiUriage7 = rowOrigin.NFhyo5_2Kingaku7B                                '金額
        ' Rates are read from the D-side Wariai columns, the same columns the first method fills.
        ' So, unlike the amounts, a rate written by Set8PerFuhyo52DataFrom8PerFuhyo5 comes back
        ' here unchanged, together with its Kbn.
        row.NFhyo5UriageRate7 = rowOrigin.NFhyo5_2Kingaku7DWariai                           '割合
        row.NFhyo5UriageRate7Kbn = rowOrigin.NFhyo5_2Kingaku7DWariaiKbn                     '割合区分
        '8欄
        row.NFhyo5KazeiUriage8 = rowOrigin.NFhyo5_2Kingaku8B                                '金額
        ' The row 8 rate takes the same D-side path as row 7, with its Kbn.
        row.NFhyo5UriageRate8 = rowOrigin.NFhyo5_2Kingaku8DWariai                           '割合
        row.NFhyo5UriageRate8Kbn = rowOrigin.NFhyo5_2Kingaku8DWariaiKbn                     '割合区分
        '9欄
        row.NFhyo5KazeiUriage9 = rowOrigin.NFhyo5_2Kingaku9B                                '金額
        row.NFhyo5UriageRate9 = rowOrigin.NFhyo5_2Kingaku9DWariai                           '割合
        row.NFhyo5UriageRate9Kbn = rowOrigin.NFhyo5_2Kingaku9DWariaiKbn                     '割合区分
        '10欄
        row.NFhyo5KazeiUriage10 = rowOrigin.NFhyo5_2Kingaku10B                              '金額
        ' The row 10 rate takes the same D-side path, from 10DWariai into NFhyo5UriageRate10.
        row.NFhyo5UriageRate10 = rowOrigin.NFhyo5_2Kingaku10DWariai                         '割合
        row.NFhyo5UriageRate10Kbn = rowOrigin.NFhyo5_2Kingaku10DWariaiKbn                   '割合区分
        '11欄
        row.NFhyo5KazeiUriage11 = rowOrigin.NFhyo5_2Kingaku11B                              '金額
        ' Row 11 is the last row with a rate; from row 12 on, only B-side values are read.
        row.NFhyo5UriageRate11 = rowOrigin.NFhyo5_2Kingaku11DWariai                         '割合
        row.NFhyo5UriageRate11Kbn = rowOrigin.NFhyo5_2Kingaku11DWariaiKbn                   '割合区分
        '12欄
        row.NFhyo5Shouhizei12 = rowOrigin.NFhyo5_2Kingaku12B                                '金額
        '13欄
        row.NFhyo5Shouhizei13 = rowOrigin.NFhyo5_2Kingaku13B                                '金額
        '14欄
        row.NFhyo5Shouhizei14 = rowOrigin.NFhyo5_2Kingaku14B                                '金額
        '15欄
        row.NFhyo5Shouhizei15 = rowOrigin.NFhyo5_2Kingaku15B                                '金額
        '16欄
        row.NFhyo5Shouhizei16 = rowOrigin.NFhyo5_2Kingaku16B                                '金額
        '17欄
        row.NFhyo5Shouhizei17 = rowOrigin.NFhyo5_2Kingaku17B                                '金額
        '18欄
        row.NFhyo5Sanshutsu18 = rowOrigin.NFhyo5_2Kingaku18B                                '金額
        ' Rows 12 to 17 above copy the amount only, so their Kbn columns in T_ShzFhyo5Kani keep
        ' their earlier values. From row 18 on, each amount is followed by its B-side Kbn.
        row.NFhyo5Sanshutsu18Kbn = rowOrigin.NFhyo5_2Kingaku18BKbn                          '金額区分
        '19欄
        row.NFhyo5Sanshutsu19MinashiKbn = rowOrigin.NFhyo5_2Kingaku19BMinashi               '未入力
        row.NFhyo5Sanshutsu19 = rowOrigin.NFhyo5_2Kingaku19B                                '金額
        row.NFhyo5Sanshutsu19Kbn = rowOrigin.NFhyo5_2Kingaku19BKbn                          '金額区分
        '20欄
        row.NFhyo5Sanshutsu20 = rowOrigin.NFhyo5_2Kingaku20B                                '金額
        ' Rows 20 to 29 repeat the row 18 pattern: B amount and B Kbn into the matching Sanshutsu
        ' columns.
        row.NFhyo5Sanshutsu20Kbn = rowOrigin.NFhyo5_2Kingaku20BKbn                          '金額区分
        '21欄
        row.NFhyo5Sanshutsu21 = rowOrigin.NFhyo5_2Kingaku21B                                '金額
        row.NFhyo5Sanshutsu21Kbn = rowOrigin.NFhyo5_2Kingaku21BKbn                          '金額区分
        '22欄
        row.NFhyo5Sanshutsu22 = rowOrigin.NFhyo5_2Kingaku22B                                '金額
        row.NFhyo5Sanshutsu22Kbn = rowOrigin.NFhyo5_2Kingaku22BKbn                          '金額区分
        '23欄
        row.NFhyo5Sanshutsu23 = rowOrigin.NFhyo5_2Kingaku23B                                '金額
        row.NFhyo5Sanshutsu23Kbn = rowOrigin.NFhyo5_2Kingaku23BKbn                          '金額区分
        '24欄
        row.NFhyo5Sanshutsu24 = rowOrigin.NFhyo5_2Kingaku24B                                '金額
        row.NFhyo5Sanshutsu24Kbn = rowOrigin.NFhyo5_2Kingaku24BKbn                          '金額区分
        '25欄
        row.NFhyo5Sanshutsu25 = rowOrigin.NFhyo5_2Kingaku25B                                '金額
        row.NFhyo5Sanshutsu25Kbn = rowOrigin.NFhyo5_2Kingaku25BKbn                          '金額区分
        '26欄
        row.NFhyo5Sanshutsu26 = rowOrigin.NFhyo5_2Kingaku26B                                '金額
        row.NFhyo5Sanshutsu26Kbn = rowOrigin.NFhyo5_2Kingaku26BKbn                          '金額区分
        '27欄
        row.NFhyo5Sanshutsu27 = rowOrigin.NFhyo5_2Kingaku27B                                '金額
        row.NFhyo5Sanshutsu27Kbn = rowOrigin.NFhyo5_2Kingaku27BKbn                          '金額区分
        '28欄
        row.NFhyo5Sanshutsu28 = rowOrigin.NFhyo5_2Kingaku28B                                '金額
        row.NFhyo5Sanshutsu28Kbn = rowOrigin.NFhyo5_2Kingaku28BKbn                          '金額区分
        '29欄
        row.NFhyo5Sanshutsu29 = rowOrigin.NFhyo5_2Kingaku29B                                '金額
        row.NFhyo5Sanshutsu29Kbn = rowOrigin.NFhyo5_2Kingaku29BKbn                          '金額区分
        '30欄
        row.NFhyo5Sanshutsu30Select = rowOrigin.NFhyo5_2Keisanshiki30D                        '計算式
        ' The row 30 formula and its Kbn come from the D-side Keisanshiki column, the one the
        ' first method fills, while the amount that follows comes from 30B. Keisanshiki A, B and C
        ' are not read.
        row.NFhyo5Sanshutsu30SelectKbn = rowOrigin.NFhyo5_2Keisanshiki30DKbn                  '計算式区分
        row.NFhyo5Sanshutsu30 = rowOrigin.NFhyo5_2Kingaku30B                                '金額
        ' The row 30 amount Kbn is the last column copied. Every T_ShzFhyo5Kani column not
        ' assigned in this method keeps its previous value.
        row.NFhyo5Sanshutsu30Kbn = rowOrigin.NFhyo5_2Kingaku30BKbn                          '金額区分
   End Sub
#End Region

#End Region

#End Region

End Class
