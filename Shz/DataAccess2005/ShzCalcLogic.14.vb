Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

#Region "第五様式２５（２）消費税用拡張計算"

    ''' <summary>
    ''' 付表5-2（簡易課税）の事業区分ごとの金額、売上割合、みなし仕入率による控除対象仕入税額の計算を行う。
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="ds">計算対象データを含むデータセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Shz8PerFuhyo52(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        '様式4
        Dim drShz8perFhyo5_2Kani As DataRow = ds.Tables("T_Shz8perFhyo5_2Kani").Rows(0)
        ' Each table is read through its first row only. T_Shz8perFhyo5_2Kani, M_CmmKomonsakiInfo
        ' and T_Shz8perFhyo4Kani must all be present with at least one row, or these lines throw.
        Dim uinfo As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        ' The Fhyo4 row is written as well as read. Its line-1 sales may be refreshed from
        ' T_Shz8perKazeiUriage and are then truncated to whole thousands and totalled, so one call
        ' to this method also changes T_Shz8perFhyo4Kani in the caller's data set.
        Dim drShz8perFhyo4Kani As DataRow = ds.Tables("T_Shz8perFhyo4Kani").Rows(0)

        ' Every unqualified .Item below acts on this Fhyo5-2 row. The With target is fixed when
        ' the block is entered, so a later assignment to ds does not send these writes to a
        ' different row.
        With drShz8perFhyo5_2Kani
            If Not ShzNullReplace.NBool(uinfo("JigyobunruiKbn")) Then

                ' Clearing the 6A to 6C locks does not zero those amounts here. The flag pass
                ' after the reset does that, because it then sees each flag as cleared.
                .Item("Fhyo5_2Kingaku6AKbn") = False
                .Item("Fhyo5_2Kingaku6BKbn") = False
                .Item("Fhyo5_2Kingaku6CKbn") = False

                .Item("Fhyo5_2Kingaku7A") = 0D
                .Item("Fhyo5_2Kingaku7B") = 0D
                .Item("Fhyo5_2Kingaku7C") = 0D
                .Item("Fhyo5_2Kingaku7DWariaiKbn") = False

                .Item("Fhyo5_2Kingaku8A") = 0D
                .Item("Fhyo5_2Kingaku8B") = 0D
                .Item("Fhyo5_2Kingaku8C") = 0D
                .Item("Fhyo5_2Kingaku8DWariaiKbn") = False

                .Item("Fhyo5_2Kingaku9A") = 0D
                .Item("Fhyo5_2Kingaku9B") = 0D
                .Item("Fhyo5_2Kingaku9C") = 0D
                .Item("Fhyo5_2Kingaku9DWariaiKbn") = False

                .Item("Fhyo5_2Kingaku10A") = 0D
                .Item("Fhyo5_2Kingaku10B") = 0D
                .Item("Fhyo5_2Kingaku10C") = 0D
                .Item("Fhyo5_2Kingaku10DWariaiKbn") = False

                .Item("Fhyo5_2Kingaku11A") = 0D
                .Item("Fhyo5_2Kingaku11B") = 0D
                .Item("Fhyo5_2Kingaku11C") = 0D
                .Item("Fhyo5_2Kingaku11DWariaiKbn") = False

                .Item("Fhyo5_2Kingaku13AKbn") = False
                .Item("Fhyo5_2Kingaku13BKbn") = False
                .Item("Fhyo5_2Kingaku13CKbn") = False

                .Item("Fhyo5_2Kingaku14AKbn") = False
                .Item("Fhyo5_2Kingaku14BKbn") = False
                .Item("Fhyo5_2Kingaku14CKbn") = False

                .Item("Fhyo5_2Kingaku15AKbn") = False
                .Item("Fhyo5_2Kingaku15BKbn") = False
                .Item("Fhyo5_2Kingaku15CKbn") = False

                .Item("Fhyo5_2Kingaku16AKbn") = False
                .Item("Fhyo5_2Kingaku16BKbn") = False
                .Item("Fhyo5_2Kingaku16CKbn") = False

                .Item("Fhyo5_2Kingaku17AKbn") = False
                .Item("Fhyo5_2Kingaku17BKbn") = False
                .Item("Fhyo5_2Kingaku17CKbn") = False

                .Item("Fhyo5_2Kingaku18AKbn") = False
                .Item("Fhyo5_2Kingaku18BKbn") = False
                .Item("Fhyo5_2Kingaku18CKbn") = False

                .Item("Fhyo5_2Kingaku19AKbn") = False
                .Item("Fhyo5_2Kingaku19BKbn") = False
                .Item("Fhyo5_2Kingaku19CKbn") = False

                .Item("Fhyo5_2Kingaku20AKbn") = False
                .Item("Fhyo5_2Kingaku20BKbn") = False
                .Item("Fhyo5_2Kingaku20CKbn") = False

                .Item("Fhyo5_2Kingaku21AKbn") = False
                .Item("Fhyo5_2Kingaku21BKbn") = False
                .Item("Fhyo5_2Kingaku21CKbn") = False

                .Item("Fhyo5_2Kingaku22AKbn") = False
                .Item("Fhyo5_2Kingaku22BKbn") = False
                .Item("Fhyo5_2Kingaku22CKbn") = False

                .Item("Fhyo5_2Kingaku23AKbn") = False
                .Item("Fhyo5_2Kingaku23BKbn") = False
                .Item("Fhyo5_2Kingaku23CKbn") = False

                .Item("Fhyo5_2Kingaku24AKbn") = False
                .Item("Fhyo5_2Kingaku24BKbn") = False
                .Item("Fhyo5_2Kingaku24CKbn") = False

                .Item("Fhyo5_2Kingaku25AKbn") = False
                .Item("Fhyo5_2Kingaku25BKbn") = False
                .Item("Fhyo5_2Kingaku25CKbn") = False

                .Item("Fhyo5_2Kingaku26AKbn") = False
                .Item("Fhyo5_2Kingaku26BKbn") = False
                .Item("Fhyo5_2Kingaku26CKbn") = False

                .Item("Fhyo5_2Kingaku27AKbn") = False
                .Item("Fhyo5_2Kingaku27BKbn") = False
                .Item("Fhyo5_2Kingaku27CKbn") = False

                .Item("Fhyo5_2Kingaku28AKbn") = False
                .Item("Fhyo5_2Kingaku28BKbn") = False
                .Item("Fhyo5_2Kingaku28CKbn") = False

                .Item("Fhyo5_2Kingaku29AKbn") = False
                .Item("Fhyo5_2Kingaku29BKbn") = False
                .Item("Fhyo5_2Kingaku29CKbn") = False

                ' Both the formula choice (Keisanshiki) and the line-30 amount lose their locks in
                ' all four columns. The flag pass then returns the choices to DBNull and the
                ' amounts to 0.
                .Item("Fhyo5_2Keisanshiki30AKbn") = False
                .Item("Fhyo5_2Kingaku30AKbn") = False

                .Item("Fhyo5_2Keisanshiki30BKbn") = False
                .Item("Fhyo5_2Kingaku30BKbn") = False

                .Item("Fhyo5_2Keisanshiki30CKbn") = False
                .Item("Fhyo5_2Kingaku30CKbn") = False
                .Item("Fhyo5_2Keisanshiki30DKbn") = False
                .Item("Fhyo5_2Kingaku30DKbn") = False

            End If

            ' These totals and intermediate results carry no hand-entry flag, so they are reset on
            ' every call and rebuilt only by whichever path below applies.
            .Item("Fhyo5_2Kingaku5A") = 0D
            .Item("Fhyo5_2Kingaku5B") = 0D
            .Item("Fhyo5_2Kingaku5C") = 0D
            .Item("Fhyo5_2Kingaku5D") = 0D
            ' 6D to 11D are written again only when JigyobunruiKbn is set. Otherwise they keep the
            ' 0 given here.
            .Item("Fhyo5_2Kingaku6D") = 0D
            .Item("Fhyo5_2Kingaku7D") = 0D
            .Item("Fhyo5_2Kingaku8D") = 0D
            .Item("Fhyo5_2Kingaku9D") = 0D
            .Item("Fhyo5_2Kingaku10D") = 0D
            .Item("Fhyo5_2Kingaku11D") = 0D
            ' 12A to 12D and the totals 13D to 18D that follow are filled only on the per-category
            ' path. When JigyobunruiKbn is not set they stay at 0 after this reset.
            .Item("Fhyo5_2Kingaku12A") = 0D
            .Item("Fhyo5_2Kingaku12B") = 0D
            .Item("Fhyo5_2Kingaku12C") = 0D
            .Item("Fhyo5_2Kingaku12D") = 0D
            .Item("Fhyo5_2Kingaku13D") = 0D
            .Item("Fhyo5_2Kingaku14D") = 0D
            .Item("Fhyo5_2Kingaku15D") = 0D
            .Item("Fhyo5_2Kingaku16D") = 0D
            .Item("Fhyo5_2Kingaku17D") = 0D
            .Item("Fhyo5_2Kingaku18D") = 0D

            ' The Minashi markers return to DBNull so that no category number from an earlier call
            ' survives. 19DMinashi is set again only under the conditions further down.
            .Item("Fhyo5_2Kingaku19AMinashi") = DBNull.Value
            .Item("Fhyo5_2Kingaku19BMinashi") = DBNull.Value
            .Item("Fhyo5_2Kingaku19CMinashi") = DBNull.Value
            .Item("Fhyo5_2Kingaku19DMinashi") = DBNull.Value
            ' 19D to 29D are rebuilt only on the per-category path. When Flg8 is set, 19D is
            ' worked out from D totals; otherwise each is the sum of its columns. This method
            ' itself writes 20D to 29D only in that second case.
            .Item("Fhyo5_2Kingaku19D") = 0D
            .Item("Fhyo5_2Kingaku20D") = 0D
            .Item("Fhyo5_2Kingaku21D") = 0D
            .Item("Fhyo5_2Kingaku22D") = 0D
            .Item("Fhyo5_2Kingaku23D") = 0D
            .Item("Fhyo5_2Kingaku24D") = 0D
            .Item("Fhyo5_2Kingaku25D") = 0D
            .Item("Fhyo5_2Kingaku26D") = 0D
            .Item("Fhyo5_2Kingaku27D") = 0D
            .Item("Fhyo5_2Kingaku28D") = 0D
            .Item("Fhyo5_2Kingaku29D") = 0D

            ' A set Kbn flag marks a value entered by hand, and the calculation below leaves it
            ' alone. A cleared flag zeroes the value here so it is recalculated, or stays 0 if
            ' nothing below writes it. This must run after the reset above, which in single-rate
            ' mode clears every flag and so zeroes all of these values.
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6AKbn")) Then .Item("Fhyo5_2Kingaku6A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6BKbn")) Then .Item("Fhyo5_2Kingaku6B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6CKbn")) Then .Item("Fhyo5_2Kingaku6C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku7DWariaiKbn")) Then .Item("Fhyo5_2Kingaku7DWariai") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku8DWariaiKbn")) Then .Item("Fhyo5_2Kingaku8DWariai") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku9DWariaiKbn")) Then .Item("Fhyo5_2Kingaku9DWariai") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku10DWariaiKbn")) Then .Item("Fhyo5_2Kingaku10DWariai") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku11DWariaiKbn")) Then .Item("Fhyo5_2Kingaku11DWariai") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku13AKbn")) Then .Item("Fhyo5_2Kingaku13A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku13BKbn")) Then .Item("Fhyo5_2Kingaku13B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku13CKbn")) Then .Item("Fhyo5_2Kingaku13C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14AKbn")) Then .Item("Fhyo5_2Kingaku14A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14BKbn")) Then .Item("Fhyo5_2Kingaku14B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14CKbn")) Then .Item("Fhyo5_2Kingaku14C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15AKbn")) Then .Item("Fhyo5_2Kingaku15A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15BKbn")) Then .Item("Fhyo5_2Kingaku15B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15CKbn")) Then .Item("Fhyo5_2Kingaku15C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16AKbn")) Then .Item("Fhyo5_2Kingaku16A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16BKbn")) Then .Item("Fhyo5_2Kingaku16B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16CKbn")) Then .Item("Fhyo5_2Kingaku16C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17AKbn")) Then .Item("Fhyo5_2Kingaku17A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17BKbn")) Then .Item("Fhyo5_2Kingaku17B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17CKbn")) Then .Item("Fhyo5_2Kingaku17C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18AKbn")) Then .Item("Fhyo5_2Kingaku18A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18BKbn")) Then .Item("Fhyo5_2Kingaku18B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18CKbn")) Then .Item("Fhyo5_2Kingaku18C") = 0D
            ' An unlocked line-19 amount starts from 0 and is set again only when two or more
            ' categories are in use. With one category or none, it remains 0.
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19AKbn")) Then .Item("Fhyo5_2Kingaku19A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19BKbn")) Then .Item("Fhyo5_2Kingaku19B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19CKbn")) Then .Item("Fhyo5_2Kingaku19C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku20AKbn")) Then .Item("Fhyo5_2Kingaku20A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku20BKbn")) Then .Item("Fhyo5_2Kingaku20B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku20CKbn")) Then .Item("Fhyo5_2Kingaku20C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku21AKbn")) Then .Item("Fhyo5_2Kingaku21A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku21BKbn")) Then .Item("Fhyo5_2Kingaku21B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku21CKbn")) Then .Item("Fhyo5_2Kingaku21C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku22AKbn")) Then .Item("Fhyo5_2Kingaku22A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku22BKbn")) Then .Item("Fhyo5_2Kingaku22B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku22CKbn")) Then .Item("Fhyo5_2Kingaku22C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku23AKbn")) Then .Item("Fhyo5_2Kingaku23A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku23BKbn")) Then .Item("Fhyo5_2Kingaku23B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku23CKbn")) Then .Item("Fhyo5_2Kingaku23C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku24AKbn")) Then .Item("Fhyo5_2Kingaku24A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku24BKbn")) Then .Item("Fhyo5_2Kingaku24B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku24CKbn")) Then .Item("Fhyo5_2Kingaku24C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku25AKbn")) Then .Item("Fhyo5_2Kingaku25A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku25BKbn")) Then .Item("Fhyo5_2Kingaku25B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku25CKbn")) Then .Item("Fhyo5_2Kingaku25C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku26AKbn")) Then .Item("Fhyo5_2Kingaku26A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku26BKbn")) Then .Item("Fhyo5_2Kingaku26B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku26CKbn")) Then .Item("Fhyo5_2Kingaku26C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku27AKbn")) Then .Item("Fhyo5_2Kingaku27A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku27BKbn")) Then .Item("Fhyo5_2Kingaku27B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku27CKbn")) Then .Item("Fhyo5_2Kingaku27C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku28AKbn")) Then .Item("Fhyo5_2Kingaku28A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku28BKbn")) Then .Item("Fhyo5_2Kingaku28B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku28CKbn")) Then .Item("Fhyo5_2Kingaku28C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku29AKbn")) Then .Item("Fhyo5_2Kingaku29A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku29BKbn")) Then .Item("Fhyo5_2Kingaku29B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku29CKbn")) Then .Item("Fhyo5_2Kingaku29C") = 0D
            ' The formula choices hold a line number as text, so unlocked ones return to DBNull
            ' rather than 0. Of the four, only 30D is chosen again below. 30A to 30C are not set
            ' anywhere else in this method.
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Keisanshiki30AKbn")) Then .Item("Fhyo5_2Keisanshiki30A") = DBNull.Value
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Keisanshiki30BKbn")) Then .Item("Fhyo5_2Keisanshiki30B") = DBNull.Value
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Keisanshiki30CKbn")) Then .Item("Fhyo5_2Keisanshiki30C") = DBNull.Value
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Keisanshiki30DKbn")) Then .Item("Fhyo5_2Keisanshiki30D") = DBNull.Value
            ' Line-30 amounts are picked later for each column from the line chosen on the D
            ' column, and only when that column's amount is unlocked.
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30AKbn")) Then .Item("Fhyo5_2Kingaku30A") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30BKbn")) Then .Item("Fhyo5_2Kingaku30B") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30CKbn")) Then .Item("Fhyo5_2Kingaku30C") = 0D
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30DKbn")) Then .Item("Fhyo5_2Kingaku30D") = 0D

            '1.課税売上額
            If ShzNullReplace.NBool(uinfo("HojinKojinKbn")) Then

                ' Only when HojinKojinKbn is set and the data set carries T_Shz8perKazeiUriage are
                ' the B and C sales taken from KazeiUriageKingaku14 and 15. Column A is never
                ' filled from that table, and only its first row is read. A set Fhyo4Kingaku1BKbn
                ' or 1CKbn keeps the hand-entered figure.
                If ds.Tables.Contains("T_Shz8perKazeiUriage") Then
                    ' Only the first row of T_Shz8perKazeiUriage is used. If the table is present
                    ' but has no rows, this line throws.
                    Dim drKazeiUriage As DataRow = ds.Tables("T_Shz8perKazeiUriage").Rows(0)
                    ' The copy runs before the truncation below, so an imported figure is also cut
                    ' to whole thousands. Example: 2,345,678 becomes 2,345,000.
                    If Not ShzNullReplace.NBool(drShz8perFhyo4Kani.Item("Fhyo4Kingaku1BKbn")) Then drShz8perFhyo4Kani.Item("Fhyo4Kingaku1B") = ShzNullReplace.NDec(drKazeiUriage("KazeiUriageKingaku14"))
                    If Not ShzNullReplace.NBool(drShz8perFhyo4Kani.Item("Fhyo4Kingaku1CKbn")) Then drShz8perFhyo4Kani.Item("Fhyo4Kingaku1C") = ShzNullReplace.NDec(drKazeiUriage("KazeiUriageKingaku15"))
                End If

            End If

            ' Line-1 sales on the Fhyo4 row are truncated to whole thousands in place, since a
            ' precision of -3 keeps the thousands. Example: 1,234,567 becomes 1,234,000. No lock
            ' flag is checked for this step, so hand-entered values are truncated as well.
            drShz8perFhyo4Kani.Item("Fhyo4Kingaku1A") = Math.RoundDown(ShzNullReplace.NDec(drShz8perFhyo4Kani.Item("Fhyo4Kingaku1A")), -3)
            drShz8perFhyo4Kani.Item("Fhyo4Kingaku1B") = Math.RoundDown(ShzNullReplace.NDec(drShz8perFhyo4Kani.Item("Fhyo4Kingaku1B")), -3)
            drShz8perFhyo4Kani.Item("Fhyo4Kingaku1C") = Math.RoundDown(ShzNullReplace.NDec(drShz8perFhyo4Kani.Item("Fhyo4Kingaku1C")), -3)
            ' 1D is the sum of columns that have already been truncated, so it is itself a
            ' multiple of 1,000.
            drShz8perFhyo4Kani.Item("Fhyo4Kingaku1D") = ShzNullReplace.NDec(drShz8perFhyo4Kani.Item("Fhyo4Kingaku1A")) + ShzNullReplace.NDec(drShz8perFhyo4Kani.Item("Fhyo4Kingaku1B")) + ShzNullReplace.NDec(drShz8perFhyo4Kani.Item("Fhyo4Kingaku1C"))

            ' Columns A, B and C apply 3, 4 and 6.3 percent, with fractions dropped. Example:
            ' 1,234,000 gives 37,020 in A, 49,360 in B and 77,742 in C. The 6.3D literal keeps the
            ' product Decimal; a plain 6.3 would be Double.
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku1AKbn")) Then .Item("Fhyo5_2Kingaku1A") = Math.RoundDown(ShzNullReplace.NDec(drShz8perFhyo4Kani.Item("Fhyo4Kingaku1A")) * 3 / 100, 0)
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku1BKbn")) Then .Item("Fhyo5_2Kingaku1B") = Math.RoundDown(ShzNullReplace.NDec(drShz8perFhyo4Kani.Item("Fhyo4Kingaku1B")) * 4 / 100, 0)
            If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku1CKbn")) Then .Item("Fhyo5_2Kingaku1C") = Math.RoundDown(ShzNullReplace.NDec(drShz8perFhyo4Kani.Item("Fhyo4Kingaku1C")) * 6.3D / 100, 0)
            ' 1D is the sum of the three column taxes, each truncated on its own, rather than a
            ' rate applied to the Fhyo4 total. Example: 37,020 + 49,360 + 77,742 gives 164,122.
            .Item("Fhyo5_2Kingaku1D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1C"))

            .Item("Fhyo5_2Kingaku2D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2C"))

            .Item("Fhyo5_2Kingaku3D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3C"))

            .Item("Fhyo5_2Kingaku4A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2A")) - ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3A"))
            If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4A")) < 0 Then
                .Item("Fhyo5_2Kingaku4A") = 0D
            End If

            .Item("Fhyo5_2Kingaku4B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2B")) - ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3B"))
            If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4B")) < 0 Then
                .Item("Fhyo5_2Kingaku4B") = 0D
            End If

            .Item("Fhyo5_2Kingaku4C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1C")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2C")) - ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3C"))
            If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4C")) < 0 Then
                .Item("Fhyo5_2Kingaku4C") = 0D
            End If

            ' 4D is worked out from the D totals rather than from 4A to 4C, so a negative column
            ' reduces the others before the floor. Example: column A works out to −2,980 and
            ' column B to 10,000. 4D becomes 7,020, while 4A plus 4B is 10,000.
            .Item("Fhyo5_2Kingaku4D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1D")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2D")) - ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3D"))
            If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4D")) < 0 Then
                .Item("Fhyo5_2Kingaku4D") = 0D
            End If

            ' Flg8 decides how the D column is filled from here on. When it is set, the D lines
            ' are worked out from D totals. When it is clear, each D line is the sum of its A to C
            ' values.
            Dim Flg8 As Boolean = False
            ' These conditions repeat the line-4 arithmetic without the floor. That way Flg8 still
            ' sees a negative result even though 4A to 4C have already been clamped to 0.
            If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2A")) = 0 _
            AndAlso ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2B")) = 0 _
            AndAlso ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2C")) = 0 _
            AndAlso ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2A")) - ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3A")) >= 0 _
            AndAlso ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2B")) - ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3B")) >= 0 _
            AndAlso ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1C")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2C")) - ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3C")) >= 0 Then

                If ShzNullReplace.NBool(uinfo("JigyobunruiKbn")) Then

                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7A")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7B")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7C")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8A")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8B")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8C")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9A")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9B")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9C")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10A")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10B")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10C")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11A")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11B")) >= 0 AndAlso _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11C")) >= 0 Then
                        'OKなら何もしない
                    Else
                        'マイナスがあればフラグを立てる
                        Flg8 = True
                    End If
                End If
            Else
                ' Reached when any line-2 amount is nonzero or some column's 1 + 2 − 3 is
                ' negative.
                Flg8 = True
            End If

            If Not ShzNullReplace.NBool(uinfo("JigyobunruiKbn")) Then

                '事業区分ごとのみなし仕入率
                Dim HanbunWariai As Decimal = 0
                ' Select Case True takes the first JigyoKbn flag that is set, checked from 1 to 5,
                ' so a lower number wins when several are set. With none set, the rate falls back
                ' to 0.8, the same as category 2.
                Select Case True
                    Case ShzNullReplace.NBool(uinfo("JigyoKbn1"))
                        HanbunWariai = 0.9D
                    Case ShzNullReplace.NBool(uinfo("JigyoKbn2"))
                        HanbunWariai = 0.8D
                    Case ShzNullReplace.NBool(uinfo("JigyoKbn3"))
                        HanbunWariai = 0.7D
                    Case ShzNullReplace.NBool(uinfo("JigyoKbn4"))
                        HanbunWariai = 0.6D
                    Case ShzNullReplace.NBool(uinfo("JigyoKbn5"))
                        HanbunWariai = 0.5D
                    Case Else
                        HanbunWariai = 0.8D
                End Select

                ' Fractions of a yen are dropped. Example: 4A of 123,457 under JigyoKbn3 (0.7)
                ' gives 86,419.9, stored as 86,419.
                .Item("Fhyo5_2Kingaku5A") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4A")) * HanbunWariai, 0)
                .Item("Fhyo5_2Kingaku5B") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4B")) * HanbunWariai, 0)
                .Item("Fhyo5_2Kingaku5C") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4C")) * HanbunWariai, 0)
                ' 5D follows the same Flg8 rule as the other D totals. It is worked out from 4D,
                ' or taken as the sum of 5A to 5C, which can be a few yen lower because each part
                ' was truncated on its own.
                If Flg8 Then
                    ' Example with rate 0.9: 4A and 4B of 100,001 each give 90,000 apiece, 180,000
                    ' in all. A 4D of 200,002, however, gives 180,001. When Flg8 is clear, the
                    ' lower sum of the parts is stored.
                    .Item("Fhyo5_2Kingaku5D") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4D")) * HanbunWariai, 0)
                Else
                    .Item("Fhyo5_2Kingaku5D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku5A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku5B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku5C"))
                End If

            Else

                '事業区分ごとの課税売上高
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6AKbn")) Then .Item("Fhyo5_2Kingaku6A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11A"))
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6BKbn")) Then .Item("Fhyo5_2Kingaku6B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11B"))
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6CKbn")) Then .Item("Fhyo5_2Kingaku6C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7C")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8C")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9C")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10C")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11C"))

                ' 6D adds the three column totals and is floored at 0. It is the base for every
                ' share below and, when nonzero, one of the gates for ShiireZeiCalcSub_F52_8P.
                .Item("Fhyo5_2Kingaku6D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6C"))
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6D")) < 0 Then
                    .Item("Fhyo5_2Kingaku6D") = 0D
                End If
                ' Each category total from 7D to 11D is floored at 0 on its own. Example: 7A of
                ' 100 and 7B of −300 give −200, which is stored as 0.
                .Item("Fhyo5_2Kingaku7D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7C"))
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7D")) < 0 Then
                    .Item("Fhyo5_2Kingaku7D") = 0D
                End If
                .Item("Fhyo5_2Kingaku8D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8C"))
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8D")) < 0 Then
                    .Item("Fhyo5_2Kingaku8D") = 0D
                End If
                .Item("Fhyo5_2Kingaku9D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9C"))
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9D")) < 0 Then
                    .Item("Fhyo5_2Kingaku9D") = 0D
                End If
                .Item("Fhyo5_2Kingaku10D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10C"))
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10D")) < 0 Then
                    .Item("Fhyo5_2Kingaku10D") = 0D
                End If
                .Item("Fhyo5_2Kingaku11D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11C"))
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11D")) < 0 Then
                    .Item("Fhyo5_2Kingaku11D") = 0D
                End If

                '売上割合
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6D")) <> 0 Then
                    ' Shares are worked out only when 6D is nonzero, which also keeps the division
                    ' defined. Otherwise unlocked shares stay at the 0 set above. Each share is
                    ' truncated to one decimal and capped at 100: 7D of 200,000 in 6D of 300,000
                    ' gives 66.6, not 66.7. A share can pass 100 when another category is
                    ' negative, because its D total is floored at zero while 6D still includes the
                    ' negative. Example: 7D 100 and 8 totalling −50 give 6D 50, so 7D works out to
                    ' 200 and is capped to 100.
                    If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku7DWariaiKbn")) Then
                        .Item("Fhyo5_2Kingaku7DWariai") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7D")) / ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6D")) * 100, 1)
                        ' Only computed shares are capped here. A locked share skips both the
                        ' division and this cap.
                        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7DWariai")) > 100 Then
                            .Item("Fhyo5_2Kingaku7DWariai") = 100D
                        End If
                    End If
                    If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku8DWariaiKbn")) Then
                        .Item("Fhyo5_2Kingaku8DWariai") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8D")) / ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6D")) * 100, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8DWariai")) > 100 Then
                            .Item("Fhyo5_2Kingaku8DWariai") = 100D
                        End If
                    End If
                    If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku9DWariaiKbn")) Then
                        .Item("Fhyo5_2Kingaku9DWariai") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9D")) / ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6D")) * 100, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9DWariai")) > 100 Then
                            .Item("Fhyo5_2Kingaku9DWariai") = 100D
                        End If
                    End If
                    If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku10DWariaiKbn")) Then
                        .Item("Fhyo5_2Kingaku10DWariai") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10D")) / ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6D")) * 100, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10DWariai")) > 100 Then
                            .Item("Fhyo5_2Kingaku10DWariai") = 100D
                        End If
                    End If
                    If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku11DWariaiKbn")) Then
                        .Item("Fhyo5_2Kingaku11DWariai") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11D")) / ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6D")) * 100, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11DWariai")) > 100 Then
                            .Item("Fhyo5_2Kingaku11DWariai") = 100D
                        End If
                    End If
                End If

                '事業区分ごとの消費税額
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku13AKbn")) Then .Item("Fhyo5_2Kingaku13A") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7A")) * 3 / 100, 0)
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku13BKbn")) Then .Item("Fhyo5_2Kingaku13B") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7B")) * 4 / 100, 0)
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku13CKbn")) Then .Item("Fhyo5_2Kingaku13C") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7C")) * 6.3D / 100, 0)
                ' 13D adds the column taxes before flooring, so a negative column reduces the
                ' others. Example: 13A of −30 and 13B of 100 give 70.
                .Item("Fhyo5_2Kingaku13D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13C"))
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13D")) < 0 Then
                    .Item("Fhyo5_2Kingaku13D") = 0D
                End If

                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14AKbn")) Then .Item("Fhyo5_2Kingaku14A") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8A")) * 3 / 100, 0)
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14BKbn")) Then .Item("Fhyo5_2Kingaku14B") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8B")) * 4 / 100, 0)
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14CKbn")) Then .Item("Fhyo5_2Kingaku14C") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8C")) * 6.3D / 100, 0)
                .Item("Fhyo5_2Kingaku14D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14C"))
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14D")) < 0 Then
                    .Item("Fhyo5_2Kingaku14D") = 0D
                End If

                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15AKbn")) Then .Item("Fhyo5_2Kingaku15A") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9A")) * 3 / 100, 0)
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15BKbn")) Then .Item("Fhyo5_2Kingaku15B") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9B")) * 4 / 100, 0)
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15CKbn")) Then .Item("Fhyo5_2Kingaku15C") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9C")) * 6.3D / 100, 0)
                .Item("Fhyo5_2Kingaku15D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15C"))
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15D")) < 0 Then
                    .Item("Fhyo5_2Kingaku15D") = 0D
                End If

                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16AKbn")) Then .Item("Fhyo5_2Kingaku16A") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10A")) * 3 / 100, 0)
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16BKbn")) Then .Item("Fhyo5_2Kingaku16B") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10B")) * 4 / 100, 0)
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16CKbn")) Then .Item("Fhyo5_2Kingaku16C") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10C")) * 6.3D / 100, 0)
                .Item("Fhyo5_2Kingaku16D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16C"))
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16D")) < 0 Then
                    .Item("Fhyo5_2Kingaku16D") = 0D
                End If

                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17AKbn")) Then .Item("Fhyo5_2Kingaku17A") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11A")) * 3 / 100, 0)
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17BKbn")) Then .Item("Fhyo5_2Kingaku17B") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11B")) * 4 / 100, 0)
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17CKbn")) Then .Item("Fhyo5_2Kingaku17C") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11C")) * 6.3D / 100, 0)
                .Item("Fhyo5_2Kingaku17D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17C"))
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17D")) < 0 Then
                    .Item("Fhyo5_2Kingaku17D") = 0D
                End If

                Dim Calc As F52_8PerCalc
                ' IIf returns Object, so its result goes back through NDec. Locked values pass
                ' through the same floor as computed ones.
                Calc.Kin13A = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13A")) < 0, 0D, .Item("Fhyo5_2Kingaku13A")))
                Calc.Kin14A = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14A")) < 0, 0D, .Item("Fhyo5_2Kingaku14A")))
                Calc.Kin15A = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15A")) < 0, 0D, .Item("Fhyo5_2Kingaku15A")))
                Calc.Kin16A = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16A")) < 0, 0D, .Item("Fhyo5_2Kingaku16A")))
                Calc.Kin17A = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17A")) < 0, 0D, .Item("Fhyo5_2Kingaku17A")))

                Calc.Kin13B = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13B")) < 0, 0D, .Item("Fhyo5_2Kingaku13B")))
                Calc.Kin14B = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14B")) < 0, 0D, .Item("Fhyo5_2Kingaku14B")))
                Calc.Kin15B = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15B")) < 0, 0D, .Item("Fhyo5_2Kingaku15B")))
                Calc.Kin16B = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16B")) < 0, 0D, .Item("Fhyo5_2Kingaku16B")))
                Calc.Kin17B = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17B")) < 0, 0D, .Item("Fhyo5_2Kingaku17B")))

                Calc.Kin13C = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13C")) < 0, 0D, .Item("Fhyo5_2Kingaku13C")))
                Calc.Kin14C = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14C")) < 0, 0D, .Item("Fhyo5_2Kingaku14C")))
                Calc.Kin15C = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15C")) < 0, 0D, .Item("Fhyo5_2Kingaku15C")))
                Calc.Kin16C = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16C")) < 0, 0D, .Item("Fhyo5_2Kingaku16C")))
                Calc.Kin17C = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17C")) < 0, 0D, .Item("Fhyo5_2Kingaku17C")))

                ' 12A to 12C add the floored category taxes. 12D instead adds 13D to 17D, whose
                ' parts were summed before flooring, so it can differ from 12A + 12B + 12C.
                ' Example: 13A of −100 and 13B of 300 give 12A + 12B = 0 + 300 = 300, while 13D is
                ' 200.
                .Item("Fhyo5_2Kingaku12A") = Calc.Kin13A + Calc.Kin14A + Calc.Kin15A + Calc.Kin16A + Calc.Kin17A
                .Item("Fhyo5_2Kingaku12B") = Calc.Kin13B + Calc.Kin14B + Calc.Kin15B + Calc.Kin16B + Calc.Kin17B
                .Item("Fhyo5_2Kingaku12C") = Calc.Kin13C + Calc.Kin14C + Calc.Kin15C + Calc.Kin16C + Calc.Kin17C

                ' 12D is the denominator of the line-18 formula on the Flg8 path. It is also a
                ' gate for the D call to ShiireZeiCalcSub_F52_8P.
                .Item("Fhyo5_2Kingaku12D") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13D")) _
                + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14D")) _
                + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15D")) _
                + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16D")) _
                + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17D"))

                ' A category counts as used when any column has nonzero sales on its line, and
                ' negative amounts count too. The sign tests for Flg8 are separate from this.
                Dim FlgA As Boolean = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7A")) <> 0 _
                                        OrElse ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7B")) <> 0 _
                                        OrElse ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7C")) <> 0
                Dim FlgB As Boolean = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8A")) <> 0 _
                                        OrElse ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8B")) <> 0 _
                                        OrElse ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8C")) <> 0
                Dim FlgC As Boolean = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9A")) <> 0 _
                                        OrElse ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9B")) <> 0 _
                                        OrElse ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9C")) <> 0
                Dim FlgD As Boolean = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10A")) <> 0 _
                                        OrElse ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10B")) <> 0 _
                                        OrElse ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10C")) <> 0
                Dim FlgE As Boolean = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11A")) <> 0 _
                                        OrElse ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11B")) <> 0 _
                                        OrElse ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11C")) <> 0

                Dim FlgCnt As Integer = 0
                If FlgA Then FlgCnt += 1
                If FlgB Then FlgCnt += 1
                If FlgC Then FlgCnt += 1
                If FlgD Then FlgCnt += 1
                If FlgE Then FlgCnt += 1

                Dim max As Decimal = 0D
                ' maxt is declared Object so it can hold either DBNull or the category number as
                ' text, and both go straight into the Minashi column.
                Dim maxt As Object = DBNull.Value
                ' Categories are tested from 5 up to 1, so a later match overwrites an earlier
                ' one. If more than one share reaches 75, the lowest category number and its
                ' higher rate win. When no share reaches 75, max stays 0 and maxt stays DBNull, so
                ' every line-19 amount worked out from max comes out as 0.
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11DWariai")) >= 75 Then max = 0.5D : maxt = "5"
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10DWariai")) >= 75 Then max = 0.6D : maxt = "4"
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9DWariai")) >= 75 Then max = 0.7D : maxt = "3"
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8DWariai")) >= 75 Then max = 0.8D : maxt = "2"
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7DWariai")) >= 75 Then max = 0.9D : maxt = "1"

                ' 18A weights each category's tax by its deemed rate. The truncated products of
                ' Kin13A to Kin17A with 0.9 down to 0.5 are summed, multiplied by 4A and divided
                ' by 12A. A 12A of 0 gives 0, which also avoids division by zero.
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18AKbn")) Then
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12A")) = 0 Then
                        .Item("Fhyo5_2Kingaku18A") = 0D
                    Else
                        ' Multiplying by 4A before dividing keeps full precision until the final
                        ' truncation. Example: 4A of 10,000, Kin13A of 300 and Kin14A of 700 give
                        ' 270 + 560 = 830. Over a 12A of 1,000, 18A comes to 8,300.
                        .Item("Fhyo5_2Kingaku18A") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4A")) * (Math.RoundDown(Calc.Kin13A * 0.9D, 0) + Math.RoundDown(Calc.Kin14A * 0.8D, 0) + Math.RoundDown(Calc.Kin15A * 0.7D, 0) + Math.RoundDown(Calc.Kin16A * 0.6D, 0) + Math.RoundDown(Calc.Kin17A * 0.5D, 0))) / ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12A")), 0)
                    End If
                End If
                ' With two or more categories in use, 19A applies the single rate of the dominant
                ' category to all of 4A. Example: 4A of 100,000 with 7DWariai of 80 gives max 0.9
                ' and 19A of 90,000. With fewer categories, an unlocked 19A stays at the 0 set
                ' above.
                If FlgCnt > 1 Then
                    If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19AKbn")) Then
                        .Item("Fhyo5_2Kingaku19A") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4A")) * max, 0)
                    End If
                End If

                'adds2024
                If FlgCnt > 2 Then
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6D")) <> 0 _
                       AndAlso ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12A")) <> 0 Then
                        ' This call runs only when at least three categories are in use and both
                        ' 6D and 12A are nonzero. The returned data set replaces ds, but the With
                        ' block still writes to the row it captured at its start.
                        ds = ShiireZeiCalcSub_F52_8P(ds, "A", FlgA, FlgB, FlgC, FlgD, FlgE)
                    End If
                End If

                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18BKbn")) Then
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12B")) = 0 Then
                        .Item("Fhyo5_2Kingaku18B") = 0D
                    Else
                        .Item("Fhyo5_2Kingaku18B") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4B")) * (Math.RoundDown(Calc.Kin13B * 0.9D, 0) + Math.RoundDown(Calc.Kin14B * 0.8D, 0) + Math.RoundDown(Calc.Kin15B * 0.7D, 0) + Math.RoundDown(Calc.Kin16B * 0.6D, 0) + Math.RoundDown(Calc.Kin17B * 0.5D, 0))) / ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12B")), 0)
                    End If
                End If
                If FlgCnt > 1 Then
                    If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19BKbn")) Then
                        .Item("Fhyo5_2Kingaku19B") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4B")) * max, 0)
                    End If
                End If

                'adds2024
                If FlgCnt > 2 Then
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6D")) <> 0 _
                       AndAlso ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12B")) <> 0 Then
                        ' The call is gated on 12B. A column with no category tax therefore skips
                        ' the call even when other columns make it.
                        ds = ShiireZeiCalcSub_F52_8P(ds, "B", FlgA, FlgB, FlgC, FlgD, FlgE)
                    End If
                End If

                ' Column C follows the same steps with its own 12C, 4C and Calc.Kin13C to Kin17C.
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18CKbn")) Then
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12C")) = 0 Then
                        .Item("Fhyo5_2Kingaku18C") = 0D
                    Else
                        .Item("Fhyo5_2Kingaku18C") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4C")) * (Math.RoundDown(Calc.Kin13C * 0.9D, 0) + Math.RoundDown(Calc.Kin14C * 0.8D, 0) + Math.RoundDown(Calc.Kin15C * 0.7D, 0) + Math.RoundDown(Calc.Kin16C * 0.6D, 0) + Math.RoundDown(Calc.Kin17C * 0.5D, 0))) / ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12C")), 0)
                    End If
                End If
                If FlgCnt > 1 Then
                    If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19CKbn")) Then
                        .Item("Fhyo5_2Kingaku19C") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4C")) * max, 0)
                    End If
                End If

                'adds2024
                If FlgCnt > 2 Then
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6D")) <> 0 _
                       AndAlso ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12C")) <> 0 Then
                        ds = ShiireZeiCalcSub_F52_8P(ds, "C", FlgA, FlgB, FlgC, FlgD, FlgE)
                    End If
                End If

                ' With Flg8 set, 18D and 19D are worked out from D totals in the same way as the
                ' columns, rather than by summing the columns. This method checks no lock flag for
                ' 18D or 19D, so on this path they are always overwritten.
                If Flg8 Then
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12D")) = 0 Then
                        .Item("Fhyo5_2Kingaku18D") = 0D
                    Else
                        ' This uses the same weighting as 18A, but with 13D to 17D, 4D and 12D.
                        ' Example: 4D of 7,020, 13D of 200 and 12D of 200 give 180 × 7,020 / 200 =
                        ' 6,318.
                        .Item("Fhyo5_2Kingaku18D") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4D")) * (Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13D")) * 0.9D, 0) + Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14D")) * 0.8D, 0) + Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15D")) * 0.7D, 0) + Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16D")) * 0.6D, 0) + Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17D")) * 0.5D, 0))) / ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12D")), 0)
                    End If
                    If FlgCnt > 1 Then
                        ' 19D uses the same max as the columns. Example: 4D of 7,020 with max 0.8
                        ' gives 5,616. With fewer than two categories in use, 19D keeps the 0 set
                        ' above.
                        .Item("Fhyo5_2Kingaku19D") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4D")) * max, 0)
                    End If
                    If FlgCnt > 2 Then
                        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6D")) <> 0 _
                           AndAlso ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12D")) <> 0 Then
                            ' The D call has the same gates as the column calls, with 12D taking
                            ' the place of 12A to 12C.
                            ds = ShiireZeiCalcSub_F52_8P(ds, "D", FlgA, FlgB, FlgC, FlgD, FlgE)
                        End If
                    End If
                Else
                    ' Without Flg8, each D line from 18 to 29 is the plain sum of its three
                    ' columns. So locked amounts in A to C, and whatever the column calls left in
                    ' the row, carry straight into the D totals.
                    .Item("Fhyo5_2Kingaku18D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18C"))
                    .Item("Fhyo5_2Kingaku19D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19C"))
                    .Item("Fhyo5_2Kingaku20D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20C"))
                    .Item("Fhyo5_2Kingaku21D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21C"))
                    .Item("Fhyo5_2Kingaku22D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22C"))
                    .Item("Fhyo5_2Kingaku23D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23C"))
                    .Item("Fhyo5_2Kingaku24D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24C"))
                    .Item("Fhyo5_2Kingaku25D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25C"))
                    .Item("Fhyo5_2Kingaku26D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26C"))
                    .Item("Fhyo5_2Kingaku27D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27C"))
                    .Item("Fhyo5_2Kingaku28D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28C"))
                    .Item("Fhyo5_2Kingaku29D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29C"))
                End If

                ' The category number in maxt ("1" to "5") is recorded only when two or more
                ' categories are used and some line-19 amount in A to C is positive. Otherwise
                ' 19DMinashi keeps the DBNull set above.
                If FlgCnt > 1 Then
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19A")) > 0 _
                       OrElse ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19B")) > 0 _
                       OrElse ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19C")) > 0 Then
                        ' If a locked line-19 amount is positive while no share reached 75, maxt
                        ' is still DBNull and the marker stays empty.
                        .Item("Fhyo5_2Kingaku19DMinashi") = maxt
                    End If
                End If

                '有利な計算式の選択
                Dim maxKingaku As Decimal = 0
                ' The line with the largest value among 18D to 29D becomes the formula applied to
                ' every column. The strict greater-than keeps the earlier line on ties. When every
                ' candidate is 0 or negative, nothing is chosen: an unlocked Keisanshiki30D stays
                ' DBNull and no line-30 amount is picked below. When Keisanshiki30DKbn is set, the
                ' stored choice is used unchanged.
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Keisanshiki30DKbn")) Then
                    ' Example: 18D of 8,300 and 19D of 9,000 give the choice "19", with maxKingaku
                    ' at 9,000. A later line must exceed 9,000 to replace it.
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18D")) > maxKingaku Then .Item("Fhyo5_2Keisanshiki30D") = "18" : maxKingaku = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18D"))
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19D")) > maxKingaku Then .Item("Fhyo5_2Keisanshiki30D") = "19" : maxKingaku = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19D"))
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20D")) > maxKingaku Then .Item("Fhyo5_2Keisanshiki30D") = "20" : maxKingaku = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20D"))
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21D")) > maxKingaku Then .Item("Fhyo5_2Keisanshiki30D") = "21" : maxKingaku = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21D"))
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22D")) > maxKingaku Then .Item("Fhyo5_2Keisanshiki30D") = "22" : maxKingaku = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22D"))
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23D")) > maxKingaku Then .Item("Fhyo5_2Keisanshiki30D") = "23" : maxKingaku = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23D"))
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24D")) > maxKingaku Then .Item("Fhyo5_2Keisanshiki30D") = "24" : maxKingaku = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24D"))
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25D")) > maxKingaku Then .Item("Fhyo5_2Keisanshiki30D") = "25" : maxKingaku = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25D"))
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26D")) > maxKingaku Then .Item("Fhyo5_2Keisanshiki30D") = "26" : maxKingaku = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26D"))
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27D")) > maxKingaku Then .Item("Fhyo5_2Keisanshiki30D") = "27" : maxKingaku = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27D"))
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28D")) > maxKingaku Then .Item("Fhyo5_2Keisanshiki30D") = "28" : maxKingaku = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28D"))
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29D")) > maxKingaku Then .Item("Fhyo5_2Keisanshiki30D") = "29" : maxKingaku = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29D"))
                End If

                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30AKbn")) Then
                    ' Keisanshiki30D holds the line number as text ("18" to "29") and is converted
                    ' with NDec to match the numeric cases. Column A follows the choice made on
                    ' the D column, even where another line would be larger for column A alone.
                    Select Case ShzNullReplace.NDec(.Item("Fhyo5_2Keisanshiki30D"))
                        Case 18
                            .Item("Fhyo5_2Kingaku30A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18A"))
                        Case 19
                            .Item("Fhyo5_2Kingaku30A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19A"))
                        Case 20
                            .Item("Fhyo5_2Kingaku30A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20A"))
                        Case 21
                            .Item("Fhyo5_2Kingaku30A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21A"))
                        Case 22
                            .Item("Fhyo5_2Kingaku30A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22A"))
                        Case 23
                            .Item("Fhyo5_2Kingaku30A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23A"))
                        Case 24
                            .Item("Fhyo5_2Kingaku30A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24A"))
                        Case 25
                            .Item("Fhyo5_2Kingaku30A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25A"))
                        Case 26
                            .Item("Fhyo5_2Kingaku30A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26A"))
                        Case 27
                            .Item("Fhyo5_2Kingaku30A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27A"))
                        Case 28
                            .Item("Fhyo5_2Kingaku30A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28A"))
                        Case 29
                            .Item("Fhyo5_2Kingaku30A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29A"))
                    End Select
                End If

                ' Column B takes the amount of the same line that was chosen on the D column.
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30BKbn")) Then
                    Select Case ShzNullReplace.NDec(.Item("Fhyo5_2Keisanshiki30D"))
                        Case 18
                            .Item("Fhyo5_2Kingaku30B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18B"))
                        Case 19
                            .Item("Fhyo5_2Kingaku30B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19B"))
                        Case 20
                            .Item("Fhyo5_2Kingaku30B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20B"))
                        Case 21
                            .Item("Fhyo5_2Kingaku30B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21B"))
                        Case 22
                            .Item("Fhyo5_2Kingaku30B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22B"))
                        Case 23
                            .Item("Fhyo5_2Kingaku30B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23B"))
                        Case 24
                            .Item("Fhyo5_2Kingaku30B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24B"))
                        Case 25
                            .Item("Fhyo5_2Kingaku30B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25B"))
                        Case 26
                            .Item("Fhyo5_2Kingaku30B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26B"))
                        Case 27
                            .Item("Fhyo5_2Kingaku30B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27B"))
                        Case 28
                            .Item("Fhyo5_2Kingaku30B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28B"))
                        Case 29
                            .Item("Fhyo5_2Kingaku30B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29B"))
                    End Select
                End If

                ' Column C likewise takes the amount of the line chosen on the D column, unless
                ' 30C is locked.
                If Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30CKbn")) Then
                    Select Case ShzNullReplace.NDec(.Item("Fhyo5_2Keisanshiki30D"))
                        Case 18
                            .Item("Fhyo5_2Kingaku30C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18C"))
                        Case 19
                            .Item("Fhyo5_2Kingaku30C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19C"))
                        Case 20
                            .Item("Fhyo5_2Kingaku30C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20C"))
                        Case 21
                            .Item("Fhyo5_2Kingaku30C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21C"))
                        Case 22
                            .Item("Fhyo5_2Kingaku30C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22C"))
                        Case 23
                            .Item("Fhyo5_2Kingaku30C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23C"))
                        Case 24
                            .Item("Fhyo5_2Kingaku30C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24C"))
                        Case 25
                            .Item("Fhyo5_2Kingaku30C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25C"))
                        Case 26
                            .Item("Fhyo5_2Kingaku30C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26C"))
                        Case 27
                            .Item("Fhyo5_2Kingaku30C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27C"))
                        Case 28
                            .Item("Fhyo5_2Kingaku30C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28C"))
                        Case 29
                            .Item("Fhyo5_2Kingaku30C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29C"))
                    End Select
                End If

                ' With Flg8, 30D takes the chosen D line; otherwise it is the sum of 30A to 30C.
                ' When Fhyo5_2Kingaku30DKbn is set, the hand-entered 30D is kept, as for columns
                ' A to C. The Flg8 branch also leaves 30D alone when no line was chosen.
                If Flg8 AndAlso Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30DKbn")) Then
                    Select Case ShzNullReplace.NDec(.Item("Fhyo5_2Keisanshiki30D"))
                        Case 18
                            .Item("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18D"))
                        Case 19
                            .Item("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19D"))
                        Case 20
                            .Item("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20D"))
                        Case 21
                            .Item("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21D"))
                        Case 22
                            .Item("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22D"))
                        Case 23
                            .Item("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23D"))
                        Case 24
                            .Item("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24D"))
                        Case 25
                            .Item("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25D"))
                        Case 26
                            .Item("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26D"))
                        Case 27
                            .Item("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27D"))
                        Case 28
                            .Item("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28D"))
                        Case 29
                            .Item("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29D"))
                    End Select
                ElseIf Not Flg8 AndAlso Not ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30DKbn")) Then
                    ' Example: 30A of 8,300, 30B of 12,000 and 30C of 0 give a 30D of 20,300.
                    ' Locked line-30 amounts in A to C enter this sum as stored.
                    .Item("Fhyo5_2Kingaku30D") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku30A")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku30B")) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku30C"))
                End If

            End If
        End With

        ' Amounts are limited to ±99,999,999,999,999, which is fourteen digits. The limits apply
        ' only after all the calculation above, so intermediate values are not bounded.
        ds = DatasetLimitCheck(ds, "T_Shz8perFhyo5_2Kani", 99999999999999D, -99999999999999D)

        ' The row is read again through ds, which the calls above may have reassigned.
        With ds.Tables("T_Shz8perFhyo5_2Kani").Rows(0)
            ' Shares get their own limit of ±999.9, with one decimal and three integer digits.
            ' Computed shares are already capped at 100, so this limit also covers values entered
            ' by hand.
            .Item("Fhyo5_2Kingaku7DWariai") = LimitCheck(.Item("Fhyo5_2Kingaku7DWariai"), 999.9D, -999.9D)
            .Item("Fhyo5_2Kingaku8DWariai") = LimitCheck(.Item("Fhyo5_2Kingaku8DWariai"), 999.9D, -999.9D)
            .Item("Fhyo5_2Kingaku9DWariai") = LimitCheck(.Item("Fhyo5_2Kingaku9DWariai"), 999.9D, -999.9D)
            .Item("Fhyo5_2Kingaku10DWariai") = LimitCheck(.Item("Fhyo5_2Kingaku10DWariai"), 999.9D, -999.9D)
            .Item("Fhyo5_2Kingaku11DWariai") = LimitCheck(.Item("Fhyo5_2Kingaku11DWariai"), 999.9D, -999.9D)
        End With

        ' Callers must use the returned data set, since ds is reassigned from DatasetLimitCheck
        ' and ShiireZeiCalcSub_F52_8P.
        Return ds

    End Function

#End Region


End Class
