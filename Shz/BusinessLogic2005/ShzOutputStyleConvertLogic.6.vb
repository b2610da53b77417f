' Fills the single 8-percent schedule row (table Shz8perFhyo5_2Kani) from the simplified
' schedule-5 row (table ShzFhyo5Kani), both held in the dataResultDs dataset. Values from the
' source row go into column B of each target line ① to ㉚; columns A, C and D are set to null, with
' a few exceptions that carry a ratio or a selection. The source columns keep the target's line
' number: Kingaku for ① to ⑤, KazeiUriage for ⑥ to ⑪, Shouhizei for ⑫ to ⑰, and Sanshutsu for ⑱ to
' ㉚. The flag (Kbn) columns are copied, forced to False or left alone, depending on the line. The
' work table is cleared first, and only then are rows 0 of both tables read and written.
Option Strict On

Imports Jalnorex.Tools.Types
Imports Jalnorex.Tools.Strings
Imports Jalnorex.Tools.Dates
Imports Jalnorex.Shz.Types

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Shz.Data2005


Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "<< Private 変数 >>"

#End Region

#Region "<< 署名２  >>"

#Region "<< 表５データから８条の２表（みなし）を作成 >>"

    ''' <summary>
    ''' 表５データから８条の２表（簡易）にセット
    ''' </summary>
    ''' <param name="userContext">ログイン情報</param>
    ''' <remarks></remarks>
    Private Sub Set8PerFuhyo52DataFromFuhyo5(ByVal userContext As UserContextData)

        'ワークテーブルクリア
        Clear8PerFuhyo4Data(userContext)

        ' Source row. Only its values are read; nothing in it is changed here.
        Dim rowFu5 As ShzFhyo5KaniData.T_ShzFhyo5KaniRow
        ' Target row. Every assignment below writes into this one row.
        Dim row_DataFu5 As Shz8perFhyo5_2KaniData.T_Shz8perFhyo5_2KaniRow
        ' Only index 0 of each table is used, so both tables must already hold a row. If either
        ' table is empty, the DataRowCollection indexer throws and the method stops before
        ' anything is written.
        rowFu5 = dataResultDs.ShzFhyo5Kani.T_ShzFhyo5Kani(0)
        row_DataFu5 = dataResultDs.Shz8perFhyo52Kani.T_Shz8perFhyo5_2Kani(0)

        '事業者情報
        row_DataFu5.NJimushoID = rowFu5.NJimushoID
        ' The two identifiers are copied before any amount, so the target row carries the same
        ' keys as the source row it was built from.
        row_DataFu5.NNaibuID = rowFu5.NNaibuID

        '①'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku1ANull()
        ' On this line, and on ⑥ and from ⑬ onward, a nulled column also has its flag set to
        ' False. The value and its flag then agree, and no stale flag survives from the row's
        ' earlier contents.
        row_DataFu5.Fhyo5_2Kingaku1AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku1B = rowFu5.NFhyo5Kingaku1
        ' The B flag is copied together with the amount, so whatever state the source had for
        ' Kingaku1 carries over unchanged.
        row_DataFu5.NFhyo5_2Kingaku1BKbn = rowFu5.NFhyo5Kingaku1Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku1CNull()
        ' Column D on this line is nulled, but its flag is not touched.
        row_DataFu5.Fhyo5_2Kingaku1CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku1DNull()

        '②'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku2ANull()

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku2B = rowFu5.NFhyo5Kingaku2

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku2CNull()

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku2DNull()

        '③'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku3ANull()

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku3B = rowFu5.NFhyo5Kingaku3

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku3CNull()

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku3DNull()

        '④'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku4ANull()

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku4B = rowFu5.NFhyo5Kingaku4

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku4CNull()

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku4DNull()

        '⑤'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku5ANull()

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku5B = rowFu5.NFhyo5Kingaku5

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku5CNull()

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku5DNull()

        '⑥'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku6ANull()
        ' Lines ② to ⑤ set no flags at all, so their flag columns keep whatever the row already
        ' held. Flag handling resumes here on ⑥.
        row_DataFu5.Fhyo5_2Kingaku6AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku6B = rowFu5.NFhyo5KazeiUriage6
        ' This is the first of the KazeiUriage source columns, which run from ⑥ to ⑪ with the
        ' number unchanged, for example KazeiUriage6 into 6B.
        row_DataFu5.NFhyo5_2Kingaku6BKbn = rowFu5.NFhyo5KazeiUriage6Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku6CNull()
        ' Only A and C get a False flag on ⑥. D is nulled without touching its flag.
        row_DataFu5.Fhyo5_2Kingaku6CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku6DNull()

        '⑦'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku7ANull()

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku7B = rowFu5.NFhyo5KazeiUriage7

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku7CNull()

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku7DNull()
        'Ｄ欄（割合）
        row_DataFu5.NFhyo5_2Kingaku7DWariai = rowFu5.NFhyo5UriageRate7
        ' On ⑦ to ⑪ the D amount is nulled, but D still receives the sales ratio (UriageRate) and
        ' its flag. These five lines are the only place where a ratio is carried over.
        row_DataFu5.NFhyo5_2Kingaku7DWariaiKbn = rowFu5.NFhyo5UriageRate7Kbn

        '⑧'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku8ANull()

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku8B = rowFu5.NFhyo5KazeiUriage8

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku8CNull()

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku8DNull()
        'Ｄ欄（割合）
        row_DataFu5.NFhyo5_2Kingaku8DWariai = rowFu5.NFhyo5UriageRate8
        ' This is the same ratio copy as on ⑦: the D amount is null and the UriageRate8 value and
        ' flag are kept.
        row_DataFu5.NFhyo5_2Kingaku8DWariaiKbn = rowFu5.NFhyo5UriageRate8Kbn

        '⑨'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku9ANull()

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku9B = rowFu5.NFhyo5KazeiUriage9

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku9CNull()

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku9DNull()
        'Ｄ欄（割合）
        row_DataFu5.NFhyo5_2Kingaku9DWariai = rowFu5.NFhyo5UriageRate9
        ' This is the ratio copy for ⑨ and follows the same pattern as ⑦ and ⑧.
        row_DataFu5.NFhyo5_2Kingaku9DWariaiKbn = rowFu5.NFhyo5UriageRate9Kbn

        '⑩'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku10ANull()

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku10B = rowFu5.NFhyo5KazeiUriage10

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku10CNull()

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku10DNull()
        'Ｄ欄（割合）
        row_DataFu5.NFhyo5_2Kingaku10DWariai = rowFu5.NFhyo5UriageRate10
        ' This is the ratio copy for ⑩. None of its A, B or C flags are set on this line.
        row_DataFu5.NFhyo5_2Kingaku10DWariaiKbn = rowFu5.NFhyo5UriageRate10Kbn

        '⑪'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku11ANull()

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku11B = rowFu5.NFhyo5KazeiUriage11

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku11CNull()

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku11DNull()
        'Ｄ欄（割合）
        row_DataFu5.NFhyo5_2Kingaku11DWariai = rowFu5.NFhyo5UriageRate11
        ' This is the last ratio copy. ⑫ goes back to a plain B-only copy with no flags written.
        row_DataFu5.NFhyo5_2Kingaku11DWariaiKbn = rowFu5.NFhyo5UriageRate11Kbn

        '⑫'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku12ANull()

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku12B = rowFu5.NFhyo5Shouhizei12

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku12CNull()

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku12DNull()

        '⑬'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku13ANull()
        ' From ⑬ to ⑰, each of the A, B and C flags is written explicitly.
        row_DataFu5.Fhyo5_2Kingaku13AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku13B = rowFu5.NFhyo5Shouhizei13
        ' Here the B flag is forced to False even though an amount was just copied, unlike ①, ⑥
        ' and ⑱ onward, where the source flag is carried over. Shouhizei13 brings over its value
        ' only.
        row_DataFu5.Fhyo5_2Kingaku13BKbn = False

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku13CNull()
        ' The D flag on ⑬ to ⑰ is not written, so it keeps its prior value.
        row_DataFu5.Fhyo5_2Kingaku13CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku13DNull()

        '⑭'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku14ANull()
        ' ⑭ repeats the ⑬ pattern: A and C are nulled, and all three flags are set to False.
        row_DataFu5.Fhyo5_2Kingaku14AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku14B = rowFu5.NFhyo5Shouhizei14
        ' As on ⑬, the B amount comes from Shouhizei14, but its flag is set to False rather than
        ' copied.
        row_DataFu5.Fhyo5_2Kingaku14BKbn = False

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku14CNull()
        ' The C flag is set to False, and D is only nulled.
        row_DataFu5.Fhyo5_2Kingaku14CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku14DNull()

        '⑮'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku15ANull()
        ' ⑮ follows the same Shouhizei pattern as ⑬ and ⑭.
        row_DataFu5.Fhyo5_2Kingaku15AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku15B = rowFu5.NFhyo5Shouhizei15
        ' The B flag is forced to False, and the amount comes from Shouhizei15.
        row_DataFu5.Fhyo5_2Kingaku15BKbn = False

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku15CNull()
        ' The C flag is set to False, and D below keeps its flag.
        row_DataFu5.Fhyo5_2Kingaku15CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku15DNull()

        '⑯'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku16ANull()
        ' ⑯ uses the same treatment as ⑬ to ⑮.
        row_DataFu5.Fhyo5_2Kingaku16AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku16B = rowFu5.NFhyo5Shouhizei16
        ' The B flag is False, and the amount comes from Shouhizei16.
        row_DataFu5.Fhyo5_2Kingaku16BKbn = False

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku16CNull()
        ' The C flag is set to False.
        row_DataFu5.Fhyo5_2Kingaku16CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku16DNull()

        '⑰'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku17ANull()
        ' ⑰ is the last line filled from a Shouhizei column.
        row_DataFu5.Fhyo5_2Kingaku17AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku17B = rowFu5.NFhyo5Shouhizei17
        ' The B flag is False, and the amount comes from Shouhizei17.
        row_DataFu5.Fhyo5_2Kingaku17BKbn = False

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku17CNull()
        ' The C flag is set to False. From ⑱ on, the source switches to the Sanshutsu columns.
        row_DataFu5.Fhyo5_2Kingaku17CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku17DNull()

        '⑱'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku18ANull()
        ' From ⑱ to ㉚, the A and C columns are nulled with False flags, as before.
        row_DataFu5.Fhyo5_2Kingaku18AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku18B = rowFu5.NFhyo5Sanshutsu18
        ' Unlike ⑬ to ⑰, the Sanshutsu lines copy the source's B flag along with the amount, so ⑱
        ' keeps Sanshutsu18Kbn.
        row_DataFu5.NFhyo5_2Kingaku18BKbn = rowFu5.NFhyo5Sanshutsu18Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku18CNull()
        ' The C flag is set to False, and D is nulled without a flag write.
        row_DataFu5.Fhyo5_2Kingaku18CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku18DNull()

        '⑲'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku19AMinashiNull()
        ' ⑲ has extra Minashi columns. A's Minashi is nulled together with its amount before the A
        ' flag is set to False.
        row_DataFu5.SetFhyo5_2Kingaku19ANull()
        ' The A flag is set to False after both A columns are cleared.
        row_DataFu5.Fhyo5_2Kingaku19AKbn = False

        'Ｂ
        row_DataFu5.SetFhyo5_2Kingaku19BMinashiNull()
        ' B's Minashi column was nulled just above, so only the ordinary B amount holds data on
        ' this line.
        row_DataFu5.NFhyo5_2Kingaku19B = rowFu5.NFhyo5Sanshutsu19
        ' The B flag is copied from Sanshutsu19Kbn.
        row_DataFu5.NFhyo5_2Kingaku19BKbn = rowFu5.NFhyo5Sanshutsu19Kbn

        'Ｃ
        row_DataFu5.NFhyo5_2Kingaku19CMinashi = rowFu5.NFhyo5Sanshutsu19MinashiKbn
        ' C's Minashi column receives the source's Sanshutsu19MinashiKbn. On the whole target row,
        ' this is the only value written into a C column, while the C amount itself stays null.
        row_DataFu5.SetFhyo5_2Kingaku19CNull()
        ' The C flag is set to False, even though the C Minashi column now has a value.
        row_DataFu5.Fhyo5_2Kingaku19CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku19DMinashiNull()
        ' On ⑲, both D columns, the Minashi and the amount, are null.
        row_DataFu5.SetFhyo5_2Kingaku19DNull()

        '⑳'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku20ANull()
        ' ⑳ goes back to the ⑱ pattern: only B has data, with its flag copied.
        row_DataFu5.Fhyo5_2Kingaku20AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku20B = rowFu5.NFhyo5Sanshutsu20
        ' The source flag is copied with Sanshutsu20.
        row_DataFu5.NFhyo5_2Kingaku20BKbn = rowFu5.NFhyo5Sanshutsu20Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku20CNull()
        ' The C flag is set to False.
        row_DataFu5.Fhyo5_2Kingaku20CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku20DNull()

        '㉑'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku21ANull()
        ' ㉑ follows the ⑱ pattern.
        row_DataFu5.Fhyo5_2Kingaku21AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku21B = rowFu5.NFhyo5Sanshutsu21
        ' The flag is copied from Sanshutsu21Kbn.
        row_DataFu5.NFhyo5_2Kingaku21BKbn = rowFu5.NFhyo5Sanshutsu21Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku21CNull()
        ' The C flag is set to False, and D is nulled.
        row_DataFu5.Fhyo5_2Kingaku21CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku21DNull()

        '㉒'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku22ANull()
        ' ㉒ follows the ⑱ pattern.
        row_DataFu5.Fhyo5_2Kingaku22AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku22B = rowFu5.NFhyo5Sanshutsu22
        ' The flag is copied from Sanshutsu22Kbn.
        row_DataFu5.NFhyo5_2Kingaku22BKbn = rowFu5.NFhyo5Sanshutsu22Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku22CNull()
        ' The C flag is set to False.
        row_DataFu5.Fhyo5_2Kingaku22CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku22DNull()

        '㉓'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku23ANull()
        ' ㉓ follows the ⑱ pattern.
        row_DataFu5.Fhyo5_2Kingaku23AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku23B = rowFu5.NFhyo5Sanshutsu23
        ' The flag is copied from Sanshutsu23Kbn.
        row_DataFu5.NFhyo5_2Kingaku23BKbn = rowFu5.NFhyo5Sanshutsu23Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku23CNull()
        ' The C flag is set to False.
        row_DataFu5.Fhyo5_2Kingaku23CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku23DNull()

        '㉔'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku24ANull()
        ' ㉔ follows the ⑱ pattern.
        row_DataFu5.Fhyo5_2Kingaku24AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku24B = rowFu5.NFhyo5Sanshutsu24
        ' The flag is copied from Sanshutsu24Kbn.
        row_DataFu5.NFhyo5_2Kingaku24BKbn = rowFu5.NFhyo5Sanshutsu24Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku24CNull()
        ' The C flag is set to False.
        row_DataFu5.Fhyo5_2Kingaku24CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku24DNull()

        '㉕'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku25ANull()
        ' ㉕ follows the ⑱ pattern.
        row_DataFu5.Fhyo5_2Kingaku25AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku25B = rowFu5.NFhyo5Sanshutsu25
        ' The flag is copied from Sanshutsu25Kbn.
        row_DataFu5.NFhyo5_2Kingaku25BKbn = rowFu5.NFhyo5Sanshutsu25Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku25CNull()
        ' The C flag is set to False.
        row_DataFu5.Fhyo5_2Kingaku25CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku25DNull()

        '㉖'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku26ANull()
        ' ㉖ follows the ⑱ pattern.
        row_DataFu5.Fhyo5_2Kingaku26AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku26B = rowFu5.NFhyo5Sanshutsu26
        ' The flag is copied from Sanshutsu26Kbn.
        row_DataFu5.NFhyo5_2Kingaku26BKbn = rowFu5.NFhyo5Sanshutsu26Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku26CNull()
        ' The C flag is set to False.
        row_DataFu5.Fhyo5_2Kingaku26CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku26DNull()

        '㉗'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku27ANull()
        ' ㉗ follows the ⑱ pattern.
        row_DataFu5.Fhyo5_2Kingaku27AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku27B = rowFu5.NFhyo5Sanshutsu27
        ' The flag is copied from Sanshutsu27Kbn.
        row_DataFu5.NFhyo5_2Kingaku27BKbn = rowFu5.NFhyo5Sanshutsu27Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku27CNull()
        ' The C flag is set to False.
        row_DataFu5.Fhyo5_2Kingaku27CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku27DNull()

        '㉘'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku28ANull()
        ' ㉘ follows the ⑱ pattern.
        row_DataFu5.Fhyo5_2Kingaku28AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku28B = rowFu5.NFhyo5Sanshutsu28
        ' The flag is copied from Sanshutsu28Kbn.
        row_DataFu5.NFhyo5_2Kingaku28BKbn = rowFu5.NFhyo5Sanshutsu28Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku28CNull()
        ' The C flag is set to False.
        row_DataFu5.Fhyo5_2Kingaku28CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku28DNull()

        '㉙'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Kingaku29ANull()
        ' ㉙ is the last plain Sanshutsu line before ㉚ adds Keisanshiki columns.
        row_DataFu5.Fhyo5_2Kingaku29AKbn = False

        'Ｂ
        row_DataFu5.NFhyo5_2Kingaku29B = rowFu5.NFhyo5Sanshutsu29
        ' The flag is copied from Sanshutsu29Kbn.
        row_DataFu5.NFhyo5_2Kingaku29BKbn = rowFu5.NFhyo5Sanshutsu29Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Kingaku29CNull()
        ' The C flag is set to False.
        row_DataFu5.Fhyo5_2Kingaku29CKbn = False

        'Ｄ
        row_DataFu5.SetFhyo5_2Kingaku29DNull()

        '㉚'-------------------------------------------------------------------------------------------------------------
        'Ａ
        row_DataFu5.SetFhyo5_2Keisanshiki30ANull()
        ' Each column of ㉚ has a Keisanshiki column next to its amount. In A both are nulled, and
        ' both flags are set to False.
        row_DataFu5.Fhyo5_2Keisanshiki30AKbn = False
        ' The A amount is cleared after its Keisanshiki column.
        row_DataFu5.SetFhyo5_2Kingaku30ANull()
        row_DataFu5.Fhyo5_2Kingaku30AKbn = False

        'Ｂ
        row_DataFu5.SetFhyo5_2Keisanshiki30BNull()
        ' B's Keisanshiki column is cleared, and only the amount below gets data.
        row_DataFu5.Fhyo5_2Keisanshiki30BKbn = False
        ' The B amount comes from Sanshutsu30, with its flag copied on the next line.
        row_DataFu5.NFhyo5_2Kingaku30B = rowFu5.NFhyo5Sanshutsu30
        row_DataFu5.NFhyo5_2Kingaku30BKbn = rowFu5.NFhyo5Sanshutsu30Kbn

        'Ｃ
        row_DataFu5.SetFhyo5_2Keisanshiki30CNull()
        ' In C, both the Keisanshiki column and the amount are nulled, with False flags.
        row_DataFu5.Fhyo5_2Keisanshiki30CKbn = False
        row_DataFu5.SetFhyo5_2Kingaku30CNull()
        row_DataFu5.Fhyo5_2Kingaku30CKbn = False

        'Ｄ
        row_DataFu5.NFhyo5_2Keisanshiki30D = rowFu5.NFhyo5Sanshutsu30Select
        ' D's Keisanshiki column receives Sanshutsu30Select together with its flag. Apart from the
        ' ⑦ to ⑪ ratios, this is the only D value the method fills.
        row_DataFu5.NFhyo5_2Keisanshiki30DKbn = rowFu5.NFhyo5Sanshutsu30SelectKbn
        row_DataFu5.SetFhyo5_2Kingaku30DNull()
        ' After this last write, the method does not save or accept changes itself. The new values
        ' stay in the row in memory inside dataResultDs.
        row_DataFu5.Fhyo5_2Kingaku30DKbn = False

    End Sub
#End Region

#End Region

End Class
