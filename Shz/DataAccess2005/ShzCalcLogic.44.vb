Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' 消費税計算処理 [ F51 10%課税取引金額の計算表 簡便 ]
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="ds">関連するテーブル群(DataSet)</param>
    ''' <returns>処理済みのDataSet</returns>
    Public Function Shz10PerFuhyo51Kani(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' This is the only table whose presence is checked. Every table read below must exist
        ' and hold at least one row, or the Rows(0) lookups throw.
        If ds.Tables.Contains("T_Shz10PerFhyo5_1Kani") = False Then
            ' Nothing changes when the form 5-1 table is missing. No row is read, form 4-1 is not
            ' rebuilt and neither limit check runs, so the caller gets the DataSet back as it
            ' passed it in. Once this test passes, every other table read just below is assumed to
            ' be present.
            Return ds
        End If

        '取得行を定義
        Dim fhyo5_1Kani As DataRow = ds.Tables("T_Shz10PerFhyo5_1Kani").Rows(0)
        ' The settings row supplies the two switches that steer the method. JigyobunruiKbn chooses
        ' between the single-type path, which fills row 5, and the multi-type path, which fills
        ' rows 6 to 37. HojinKojinKbn decides whether form 4-1 row 1-1 is refilled from a sales
        ' table. The row is also passed to CalcKingaku5F53 for row 5.
        Dim drTekiyo As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        ' The base row is only read here. ShinkokushoYoshikiKbn picks both the return table and
        ' the sales table. KeigenTokurei5_1Kbn decides whether the t05x01x amounts overwrite row
        ' 1-1 D and E of form 4-1.
        Dim shzBase As DataRow = ds.Tables("T_ShzBase").Rows(0)
        ' Form 4-1 is written as well as read. Its rows 1-1 and 1 are rebuilt on every run, and
        ' form 5-1 row 1 D and E are then derived from the rebuilt row 1. Those are the only form
        ' 4-1 columns this method assigns.
        Dim fhyo4_1Kani As DataRow = ds.Tables("T_Shz10PerFhyo4_1Kani").Rows(0)
        ' Form 4-2 is read only for the X columns of rows 1-1 and 1. They go into form 4-1
        ' unchanged, apart from the RoundDown applied on row 1.
        Dim fhyo4_2Kani As DataRow = ds.Tables("T_Shz10PerFhyo4_2Kani").Rows(0)
        ' Form 5-2 is only read. It feeds the X column of almost every row here. Its A, B and C
        ' amounts for rows 1 to 3 decide wariaiF7, and those for rows 7 to 12 also decide the
        ' count of business types.
        Dim fhyo5_2Kani As DataRow = ds.Tables("T_Shz10PerFhyo5_2Kani").Rows(0)
        ' Only Kingaku10 and Kingaku11 of this row are used, and only while KeigenTokurei5_1Kbn is
        ' on. The row is still fetched on every run, so the table must exist and hold a row even
        ' when that switch is off.
        Dim t05x01x As DataRow = ds.Tables("T_Shz10PerT05x01x").Rows(0)
        Dim shinkokushoKani As DataRow
        ' Equals compares the stored object with the string "6", so only a stored string "6"
        ' matches. Any other value, DBNull included, takes the 10% return table. The
        ' special-rule flags at the end are written to whichever row is chosen here.
        If shzBase.Item("ShinkokushoYoshikiKbn").Equals("6") Then
            shinkokushoKani = ds.Tables("T_ShzVR051ShinkokushoKani").Rows(0)
        Else
            ' Each branch reads only its own table, so only the chosen return table has to be in
            ' ds. The other one can be missing without an error.
            shinkokushoKani = ds.Tables("T_Shz10PerShinkokushoKani").Rows(0)
        End If

        ' Every unqualified .Item inside this block reads or writes the form 5-1 row fetched
        ' above. That row belongs to the table in ds, so results are stored directly in the
        ' DataSet. Rows of the other forms are always named in full.
        With fhyo5_1Kani
            ' With JigyobunruiKbn off, the inputs for rows 7 to 12 and every override flag for
            ' rows 6 to 37 are cleared. This lets the conditional resets below also zero the
            ' values those flags would otherwise have kept.
            If Not NBool(drTekiyo.Item("JigyobunruiKbn")) Then
                ' 入力項目の初期化
                .Item("Fhyo5_1Kingaku6DKbn") = False
                .Item("Fhyo5_1Kingaku6EKbn") = False
                ' Rows 7 to 12 hold one amount per business type. Clearing their X, D and E here
                ' matters beyond those rows. The type count further down reads 7D to 12E whatever
                ' JigyobunruiKbn holds, so on this path only the form 5-2 A, B and C amounts of
                ' rows 7 to 12 can still mark a type as present.
                .Item("Fhyo5_1Kingaku7X") = Decimal.Zero
                .Item("Fhyo5_1Kingaku7D") = Decimal.Zero
                .Item("Fhyo5_1Kingaku7E") = Decimal.Zero
                ' Clearing the six WariaiKbn flags lets the ratio resets below zero every one of
                ' 7FWariai to 12FWariai. None of them can then reach the threshold of 75, so on
                ' this path the deemed rate stays zero and the string recorded for row 21 stays
                ' empty.
                .Item("Fhyo5_1Kingaku7FWariaiKbn") = False
                .Item("Fhyo5_1Kingaku8X") = Decimal.Zero
                .Item("Fhyo5_1Kingaku8D") = Decimal.Zero
                .Item("Fhyo5_1Kingaku8E") = Decimal.Zero
                .Item("Fhyo5_1Kingaku8FWariaiKbn") = False
                .Item("Fhyo5_1Kingaku9X") = Decimal.Zero
                .Item("Fhyo5_1Kingaku9D") = Decimal.Zero
                .Item("Fhyo5_1Kingaku9E") = Decimal.Zero
                .Item("Fhyo5_1Kingaku9FWariaiKbn") = False
                .Item("Fhyo5_1Kingaku10X") = Decimal.Zero
                .Item("Fhyo5_1Kingaku10D") = Decimal.Zero
                .Item("Fhyo5_1Kingaku10E") = Decimal.Zero
                .Item("Fhyo5_1Kingaku10FWariaiKbn") = False
                .Item("Fhyo5_1Kingaku11X") = Decimal.Zero
                .Item("Fhyo5_1Kingaku11D") = Decimal.Zero
                .Item("Fhyo5_1Kingaku11E") = Decimal.Zero
                .Item("Fhyo5_1Kingaku11FWariaiKbn") = False
                .Item("Fhyo5_1Kingaku12X") = Decimal.Zero
                .Item("Fhyo5_1Kingaku12D") = Decimal.Zero
                .Item("Fhyo5_1Kingaku12E") = Decimal.Zero
                .Item("Fhyo5_1Kingaku12FWariaiKbn") = False
                .Item("Fhyo5_1Kingaku14DKbn") = False
                .Item("Fhyo5_1Kingaku14EKbn") = False
                .Item("Fhyo5_1Kingaku15DKbn") = False
                .Item("Fhyo5_1Kingaku15EKbn") = False
                .Item("Fhyo5_1Kingaku16DKbn") = False
                .Item("Fhyo5_1Kingaku16EKbn") = False
                .Item("Fhyo5_1Kingaku17DKbn") = False
                .Item("Fhyo5_1Kingaku17EKbn") = False
                .Item("Fhyo5_1Kingaku18DKbn") = False
                .Item("Fhyo5_1Kingaku18EKbn") = False
                .Item("Fhyo5_1Kingaku19DKbn") = False
                .Item("Fhyo5_1Kingaku19EKbn") = False
                .Item("Fhyo5_1Kingaku20DKbn") = False
                .Item("Fhyo5_1Kingaku20EKbn") = False
                .Item("Fhyo5_1Kingaku21DKbn") = False
                .Item("Fhyo5_1Kingaku21EKbn") = False
                .Item("Fhyo5_1Kingaku22DKbn") = False
                .Item("Fhyo5_1Kingaku22EKbn") = False
                .Item("Fhyo5_1Kingaku23DKbn") = False
                .Item("Fhyo5_1Kingaku23EKbn") = False
                .Item("Fhyo5_1Kingaku24DKbn") = False
                .Item("Fhyo5_1Kingaku24EKbn") = False
                .Item("Fhyo5_1Kingaku25DKbn") = False
                .Item("Fhyo5_1Kingaku25EKbn") = False
                .Item("Fhyo5_1Kingaku26DKbn") = False
                .Item("Fhyo5_1Kingaku26EKbn") = False
                .Item("Fhyo5_1Kingaku27DKbn") = False
                .Item("Fhyo5_1Kingaku27EKbn") = False
                .Item("Fhyo5_1Kingaku28DKbn") = False
                .Item("Fhyo5_1Kingaku28EKbn") = False
                .Item("Fhyo5_1Kingaku29DKbn") = False
                .Item("Fhyo5_1Kingaku29EKbn") = False
                .Item("Fhyo5_1Kingaku30DKbn") = False
                .Item("Fhyo5_1Kingaku30EKbn") = False
                .Item("Fhyo5_1Kingaku31DKbn") = False
                .Item("Fhyo5_1Kingaku31EKbn") = False
                .Item("Fhyo5_1Kingaku32DKbn") = False
                .Item("Fhyo5_1Kingaku32EKbn") = False
                .Item("Fhyo5_1Kingaku33DKbn") = False
                .Item("Fhyo5_1Kingaku33EKbn") = False
                .Item("Fhyo5_1Kingaku34DKbn") = False
                .Item("Fhyo5_1Kingaku34EKbn") = False
                .Item("Fhyo5_1Kingaku35DKbn") = False
                .Item("Fhyo5_1Kingaku35EKbn") = False
                .Item("Fhyo5_1Kingaku36DKbn") = False
                .Item("Fhyo5_1Kingaku36EKbn") = False
                ' The four 37 flags are cleared as well. With JigyobunruiKbn off, the formula
                ' choice therefore always runs, and rows 20 to 36 F all stay zero, so it records
                ' "20". 37D and 37E then copy 20D and 20E, which are both zero. 37F ends up either
                ' as zero, copied from 20F with wariaiF7 on, or as 37X alone without it.
                .Item("Fhyo5_1Keisanshiki37XKbn") = False
                .Item("Fhyo5_1Keisanshiki37DKbn") = False
                .Item("Fhyo5_1Kingaku37DKbn") = False
                .Item("Fhyo5_1Keisanshiki37EKbn") = False
                .Item("Fhyo5_1Kingaku37EKbn") = False
                .Item("Fhyo5_1Keisanshiki37FKbn") = False
            End If
            ' Derived columns are reset on every run. Steps that are skipped below, such as
            ' rows 6 to 36 with JigyobunruiKbn off or row 5 with it on, therefore leave zero
            ' instead of an earlier result.
            .Item("Fhyo5_1Kingaku5X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku5D") = Decimal.Zero
            .Item("Fhyo5_1Kingaku5E") = Decimal.Zero
            .Item("Fhyo5_1Kingaku5F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku6X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku6F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku7F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku8F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku9F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku10F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku11F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku12F") = Decimal.Zero
            ' Row 13 has no override flags at all, so all four of its columns are cleared here.
            ' With JigyobunruiKbn on they are rebuilt from rows 14 to 19. With it off they stay
            ' zero, and so do the divisors of the row 20 weights.
            .Item("Fhyo5_1Kingaku13X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku13D") = Decimal.Zero
            .Item("Fhyo5_1Kingaku13E") = Decimal.Zero
            .Item("Fhyo5_1Kingaku13F") = Decimal.Zero
            ' For rows 14 to 20 only X and F are cleared unconditionally here, while D and E
            ' follow their own flags further down. The X values of rows 14 to 19 are filled again
            ' from form 5-2 only on the JigyobunruiKbn path. 20X is refilled together with the
            ' other X values of rows 20 to 36.
            .Item("Fhyo5_1Kingaku14X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku14F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku15X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku15F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku16X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku16F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku17X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku17F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku18X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku18F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku19X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku19F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku20X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku20F") = Decimal.Zero
            ' The row 21 Minashi columns are reset to DBNull rather than zero. Only 21FMinashi
            ' is written again below.
            .Item("Fhyo5_1Kingaku21XMinashi") = DBNull.Value
            .Item("Fhyo5_1Kingaku21DMinashi") = DBNull.Value
            .Item("Fhyo5_1Kingaku21EMinashi") = DBNull.Value
            .Item("Fhyo5_1Kingaku21FMinashi") = DBNull.Value
            ' 21X and 21F are rebuilt only with JigyobunruiKbn on. 21F comes from 4F when wariaiF7
            ' holds and at least two types are present, or is the plain sum when wariaiF7 is off.
            ' With wariaiF7 on and fewer than two types, 21F keeps this zero.
            .Item("Fhyo5_1Kingaku21X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku21F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku22X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku22F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku23X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku23F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku24X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku24F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku25X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku25F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku26X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku26F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku27X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku27F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku28X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku28F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku29X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku29F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku30X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku30F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku31X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku31F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku32X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku32F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku33X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku33F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku34X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku34F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku35X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku35F") = Decimal.Zero
            .Item("Fhyo5_1Kingaku36X") = Decimal.Zero
            .Item("Fhyo5_1Kingaku36F") = Decimal.Zero
            ' Each D, E or ratio value is zeroed only when its Kbn flag is off. With the flag
            ' on, the stored value is kept, and the calculation below does not overwrite it.
            If Not NBool(.Item("Fhyo5_1Kingaku6DKbn")) Then
                .Item("Fhyo5_1Kingaku6D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku6EKbn")) Then
                .Item("Fhyo5_1Kingaku6E") = Decimal.Zero
            End If
            ' The ratios of rows 7 to 12 are cleared only when not flagged. A kept ratio is not
            ' recomputed on the JigyobunruiKbn path. It still takes part in the test against 75
            ' that picks the deemed rate and the row 21 marker, so an entered ratio can decide the
            ' rate on its own.
            If Not NBool(.Item("Fhyo5_1Kingaku7FWariaiKbn")) Then
                .Item("Fhyo5_1Kingaku7FWariai") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku8FWariaiKbn")) Then
                .Item("Fhyo5_1Kingaku8FWariai") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku9FWariaiKbn")) Then
                .Item("Fhyo5_1Kingaku9FWariai") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku10FWariaiKbn")) Then
                .Item("Fhyo5_1Kingaku10FWariai") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku11FWariaiKbn")) Then
                .Item("Fhyo5_1Kingaku11FWariai") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku12FWariaiKbn")) Then
                .Item("Fhyo5_1Kingaku12FWariai") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku14DKbn")) Then
                .Item("Fhyo5_1Kingaku14D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku14EKbn")) Then
                .Item("Fhyo5_1Kingaku14E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku15DKbn")) Then
                .Item("Fhyo5_1Kingaku15D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku15EKbn")) Then
                .Item("Fhyo5_1Kingaku15E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku16DKbn")) Then
                .Item("Fhyo5_1Kingaku16D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku16EKbn")) Then
                .Item("Fhyo5_1Kingaku16E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku17DKbn")) Then
                .Item("Fhyo5_1Kingaku17D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku17EKbn")) Then
                .Item("Fhyo5_1Kingaku17E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku18DKbn")) Then
                .Item("Fhyo5_1Kingaku18D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku18EKbn")) Then
                .Item("Fhyo5_1Kingaku18E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku19DKbn")) Then
                .Item("Fhyo5_1Kingaku19D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku19EKbn")) Then
                .Item("Fhyo5_1Kingaku19E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku20DKbn")) Then
                .Item("Fhyo5_1Kingaku20D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku20EKbn")) Then
                .Item("Fhyo5_1Kingaku20E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku21DKbn")) Then
                .Item("Fhyo5_1Kingaku21D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku21EKbn")) Then
                .Item("Fhyo5_1Kingaku21E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku22DKbn")) Then
                .Item("Fhyo5_1Kingaku22D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku22EKbn")) Then
                .Item("Fhyo5_1Kingaku22E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku23DKbn")) Then
                .Item("Fhyo5_1Kingaku23D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku23EKbn")) Then
                .Item("Fhyo5_1Kingaku23E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku24DKbn")) Then
                .Item("Fhyo5_1Kingaku24D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku24EKbn")) Then
                .Item("Fhyo5_1Kingaku24E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku25DKbn")) Then
                .Item("Fhyo5_1Kingaku25D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku25EKbn")) Then
                .Item("Fhyo5_1Kingaku25E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku26DKbn")) Then
                .Item("Fhyo5_1Kingaku26D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku26EKbn")) Then
                .Item("Fhyo5_1Kingaku26E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku27DKbn")) Then
                .Item("Fhyo5_1Kingaku27D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku27EKbn")) Then
                .Item("Fhyo5_1Kingaku27E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku28DKbn")) Then
                .Item("Fhyo5_1Kingaku28D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku28EKbn")) Then
                .Item("Fhyo5_1Kingaku28E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku29DKbn")) Then
                .Item("Fhyo5_1Kingaku29D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku29EKbn")) Then
                .Item("Fhyo5_1Kingaku29E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku30DKbn")) Then
                .Item("Fhyo5_1Kingaku30D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku30EKbn")) Then
                .Item("Fhyo5_1Kingaku30E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku31DKbn")) Then
                .Item("Fhyo5_1Kingaku31D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku31EKbn")) Then
                .Item("Fhyo5_1Kingaku31E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku32DKbn")) Then
                .Item("Fhyo5_1Kingaku32D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku32EKbn")) Then
                .Item("Fhyo5_1Kingaku32E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku33DKbn")) Then
                .Item("Fhyo5_1Kingaku33D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku33EKbn")) Then
                .Item("Fhyo5_1Kingaku33E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku34DKbn")) Then
                .Item("Fhyo5_1Kingaku34D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku34EKbn")) Then
                .Item("Fhyo5_1Kingaku34E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku35DKbn")) Then
                .Item("Fhyo5_1Kingaku35D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku35EKbn")) Then
                .Item("Fhyo5_1Kingaku35E") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku36DKbn")) Then
                .Item("Fhyo5_1Kingaku36D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku36EKbn")) Then
                .Item("Fhyo5_1Kingaku36E") = Decimal.Zero
            End If
            ' Formula codes are reset to DBNull. The special-rule check at the end treats
            ' DBNull the same as formula 20.
            If Not NBool(.Item("Fhyo5_1Keisanshiki37XKbn")) Then
                ' The only formula code this method writes again is 37F, in the formula choice
                ' near the end. No statement in this method body assigns the 37X, 37D or 37E
                ' codes, so unless flagged they stay DBNull from here on.
                .Item("Fhyo5_1Keisanshiki37X") = DBNull.Value
            End If
            If Not NBool(.Item("Fhyo5_1Keisanshiki37DKbn")) Then
                .Item("Fhyo5_1Keisanshiki37D") = DBNull.Value
            End If
            If Not NBool(.Item("Fhyo5_1Keisanshiki37EKbn")) Then
                .Item("Fhyo5_1Keisanshiki37E") = DBNull.Value
            End If
            ' 37F is reset under the same flag that guards the formula choice, and that choice
            ' always writes a code. So 37F can reach the final special-rule check as DBNull only
            ' when 37FKbn is on and the stored code was already DBNull.
            If Not NBool(.Item("Fhyo5_1Keisanshiki37FKbn")) Then
                .Item("Fhyo5_1Keisanshiki37F") = DBNull.Value
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku37DKbn")) Then
                .Item("Fhyo5_1Kingaku37D") = Decimal.Zero
            End If
            If Not NBool(.Item("Fhyo5_1Kingaku37EKbn")) Then
                .Item("Fhyo5_1Kingaku37E") = Decimal.Zero
            End If
            ' 37F has no flag and is always recomputed below.
            .Item("Fhyo5_1Kingaku37F") = Decimal.Zero

            ' Row 1-1 D and E come from the taxable sales table only when HojinKojinKbn is on
            ' and that table exists, and each one only while its own Kbn flag is off.
            If NBool(drTekiyo.Item("HojinKojinKbn")) = True _
                AndAlso ds.Tables.Contains("T_Shz10PerKazeiUriage") = True Then
                ' The variable starts as Nothing and is set in exactly one of the two branches. It
                ' is used only for the two amount lookups of that branch.
                Dim coperationInfo_1x As DataRow = Nothing
                ' This is a string comparison, not a numeric one. Single-digit codes 0 to 5
                ' take the T_Shz10PerKazeiUriage branch, and "6" or higher takes the other.
                If NStr(shzBase.Item("ShinkokushoYoshikiKbn")) < "6" Then
                    ' With ShinkokushoYoshikiKbn "6", the return row above comes from the VR051
                    ' table and this test sends the sales lookup to the VR060 table. Both of those
                    ' tables are then needed together.
                    coperationInfo_1x = ds.Tables("T_Shz10PerKazeiUriage").Rows(0)
                    ' The form 4-1 flags each guard only their own column. An entered 1-1D can
                    ' therefore sit next to a 1-1E copied from the sales table.
                    If Not NBool(fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1DKbn")) Then
                        fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1D") = _
                            NDec(coperationInfo_1x.Item("KazeiUriageKingaku12"))
                    End If
                    If Not NBool(fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1EKbn")) Then
                        fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1E") = _
                            NDec(coperationInfo_1x.Item("KazeiUriageKingaku13"))
                    End If
                Else
                    ' The condition above checks only T_Shz10PerKazeiUriage, so this branch
                    ' also needs T_ShzVR060KazeiUriage in the DataSet. Its columns are
                    ' numbered one lower: 11 and 12 instead of 12 and 13.
                    coperationInfo_1x = ds.Tables("T_ShzVR060KazeiUriage").Rows(0)
                    If Not NBool(fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1DKbn")) Then
                        fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1D") = _
                            NDec(coperationInfo_1x.Item("KazeiUriageKingaku11"))
                    End If
                    If Not NBool(fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1EKbn")) Then
                        fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1E") = _
                            NDec(coperationInfo_1x.Item("KazeiUriageKingaku12"))
                    End If
                End If
            End If
            ' 1-1X has no flag and no branch. It is copied from form 4-2 on every run before 1-1F
            ' is summed, even when HojinKojinKbn is off and 1-1D and 1-1E keep their stored
            ' values.
            fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1X") = NDec(fhyo4_2Kani.Item("Fhyo4_2Kingaku1_1X"))
            ' This runs after the sales-table copy above. When KeigenTokurei5_1Kbn is on, the
            ' t05x01x amounts replace the ones just copied, although a set Kbn flag still
            ' keeps the stored value.
            If (Not NBool(fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1DKbn")) _
                    AndAlso NBool(shzBase.Item("KeigenTokurei5_1Kbn"))) Then
                ' KeigenTokurei5_1Kbn is tested whatever HojinKojinKbn holds, so these amounts can
                ' fill row 1-1 even when no sales table was read. With the switch off, each column
                ' keeps the value from the sales-table step or the one already stored.
                fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1D") = NDec(t05x01x.Item("Kingaku10"))
            End If
            If (Not NBool(fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1EKbn")) _
                    AndAlso NBool(shzBase.Item("KeigenTokurei5_1Kbn"))) Then
                fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1E") = NDec(t05x01x.Item("Kingaku11"))
            End If
            ' 1-1F is a plain sum, with no floor and no rounding. Row 1 below takes each of its
            ' columns from the matching row 1-1 column, not from this total.
            fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1F") = _
                NDec(fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1X")) _
                + NDec(fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1D")) _
                + NDec(fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1E"))
            ' Row 1 takes row 1-1 through RoundDown with -3 digits. When 1DKbn or 1EKbn is
            ' set, the stored value is not replaced but still goes through the same RoundDown,
            ' so an entered figure is rounded again on every run.
            fhyo4_1Kani.Item("Fhyo4_1Kingaku1X") = Math.RoundDown(NDec(fhyo4_2Kani.Item("Fhyo4_2Kingaku1X")), -3)
            ' 1D is rebuilt from the 1-1D worked out just above, so the sales-table and t05x01x
            ' steps must run first. Moving this step earlier would round a stale 1-1D.
            If Not NBool(fhyo4_1Kani.Item("Fhyo4_1Kingaku1DKbn")) Then
                fhyo4_1Kani.Item("Fhyo4_1Kingaku1D") = Math.RoundDown(NDec(fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1D")), -3)
            Else
                fhyo4_1Kani.Item("Fhyo4_1Kingaku1D") = Math.RoundDown(NDec(fhyo4_1Kani.Item("Fhyo4_1Kingaku1D")), -3)
            End If
            If Not NBool(fhyo4_1Kani.Item("Fhyo4_1Kingaku1EKbn")) Then
                fhyo4_1Kani.Item("Fhyo4_1Kingaku1E") = Math.RoundDown(NDec(fhyo4_1Kani.Item("Fhyo4_1Kingaku1_1E")), -3)
            Else
                fhyo4_1Kani.Item("Fhyo4_1Kingaku1E") = Math.RoundDown(NDec(fhyo4_1Kani.Item("Fhyo4_1Kingaku1E")), -3)
            End If
            ' 1F adds the three columns after each one went through RoundDown on its own. It is
            ' not 1-1F rounded as a whole, so the two totals can differ.
            fhyo4_1Kani.Item("Fhyo4_1Kingaku1F") = _
                NDec(fhyo4_1Kani.Item("Fhyo4_1Kingaku1X")) _
                + NDec(fhyo4_1Kani.Item("Fhyo4_1Kingaku1D")) _
                + NDec(fhyo4_1Kani.Item("Fhyo4_1Kingaku1E"))

            ' Form 5-1 row 1 X comes straight from form 5-2. D and E use form 4-1 row 1, which is
            ' why form 4-1 is rebuilt before this point.
            .Item("Fhyo5_1Kingaku1X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku1X"))
            ' Row 1 D and E apply 6.24% and 7.8% to the row 4-1 base. Example: a base of
            ' 1,000,000 gives 1,000,000 × 6.24 / 100 = 62,400 for D, and 1,000,000 × 7.8 / 100
            ' = 78,000 for E.
            If Not NBool(.Item("Fhyo5_1Kingaku1DKbn")) Then .Item("Fhyo5_1Kingaku1D") = Math.RoundDown(NDec(fhyo4_1Kani.Item("Fhyo4_1Kingaku1D")) * 6.24D / 100D, 0)
            If Not NBool(.Item("Fhyo5_1Kingaku1EKbn")) Then .Item("Fhyo5_1Kingaku1E") = Math.RoundDown(NDec(fhyo4_1Kani.Item("Fhyo4_1Kingaku1E")) * 7.8D / 100D, 0)
            ' The form 5-1 flags 1DKbn and 1EKbn are not among the flags cleared at the top. An
            ' entered row 1 tax therefore stays in effect even with JigyobunruiKbn off, and it is
            ' summed here as stored.
            .Item("Fhyo5_1Kingaku1F") = _
                NDec(.Item("Fhyo5_1Kingaku1X")) _
                + NDec(.Item("Fhyo5_1Kingaku1D")) _
                + NDec(.Item("Fhyo5_1Kingaku1E"))

            ' 2X, 3X and 4X are copied from the X columns of the same rows on form 5-2 on every
            ' run, with no flag. Their D and E columns are not set by this method, apart from row
            ' 4.
            .Item("Fhyo5_1Kingaku2X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku2X"))
            ' 2D, 2E, 3D and 3E are not computed in this method; the values already on the row
            ' are summed as they stand.
            .Item("Fhyo5_1Kingaku2F") = _
                NDec(.Item("Fhyo5_1Kingaku2X")) _
                + NDec(.Item("Fhyo5_1Kingaku2D")) _
                + NDec(.Item("Fhyo5_1Kingaku2E"))

            .Item("Fhyo5_1Kingaku3X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku3X"))
            .Item("Fhyo5_1Kingaku3F") = _
                NDec(.Item("Fhyo5_1Kingaku3X")) _
                + NDec(.Item("Fhyo5_1Kingaku3D")) _
                + NDec(.Item("Fhyo5_1Kingaku3E"))

            .Item("Fhyo5_1Kingaku4X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku4X"))
            ' Row 4 is 1 + 2 − 3 per column, floored at zero, while 4X is copied from form 5-2
            ' with no floor. 4F is built from the F totals and floored separately, so it need
            ' not equal 4X + 4D + 4E. Example with column E at zero and 4X at 500: 1X 500, 1D
            ' 100 and 3D 150 give 4D = 0, and 4F = 600 − 150 = 450.
            .Item("Fhyo5_1Kingaku4D") = _
                NDec(.Item("Fhyo5_1Kingaku1D")) _
                + NDec(.Item("Fhyo5_1Kingaku2D")) _
                - NDec(.Item("Fhyo5_1Kingaku3D"))
            If NDec(.Item("Fhyo5_1Kingaku4D")) < 0 Then
                .Item("Fhyo5_1Kingaku4D") = Decimal.Zero
            End If
            .Item("Fhyo5_1Kingaku4E") = _
                NDec(.Item("Fhyo5_1Kingaku1E")) _
                + NDec(.Item("Fhyo5_1Kingaku2E")) _
                - NDec(.Item("Fhyo5_1Kingaku3E"))
            If NDec(.Item("Fhyo5_1Kingaku4E")) < 0 Then
                .Item("Fhyo5_1Kingaku4E") = Decimal.Zero
            End If
            .Item("Fhyo5_1Kingaku4F") = _
                NDec(.Item("Fhyo5_1Kingaku1F")) _
                + NDec(.Item("Fhyo5_1Kingaku2F")) _
                - NDec(.Item("Fhyo5_1Kingaku3F"))
            If NDec(.Item("Fhyo5_1Kingaku4F")) < 0 Then
                .Item("Fhyo5_1Kingaku4F") = Decimal.Zero
            End If

            ' The variable is declared without a value, and every branch of the If below assigns
            ' it. It is read again for rows 5, 20, 21 and 37, so all of them use the same choice.
            Dim wariaiF7 As Boolean
            ' wariaiF7 decides how the F column is built. When True, the F values of rows 5,
            ' 20, 21 and 37 are worked out from the F totals; when False, they are the plain
            ' sum X + D + E. It is True when any row 2 amount in columns A to E is non-zero,
            ' or when 1 + 2 − 3 is negative in any of columns A, B, C, X, D or E.
            If Not (NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku2A")) = Decimal.Zero _
                AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku2B")) = Decimal.Zero _
                AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku2C")) = Decimal.Zero _
                AndAlso NDec(.Item("Fhyo5_1Kingaku2D")) = Decimal.Zero _
                AndAlso NDec(.Item("Fhyo5_1Kingaku2E")) = Decimal.Zero _
                AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku1A")) + NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku2A")) _
                    - NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku3A")) >= Decimal.Zero _
                AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku1B")) + NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku2B")) _
                    - NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku3B")) >= Decimal.Zero _
                AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku1C")) + NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku2C")) _
                    - NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku3C")) >= Decimal.Zero _
                AndAlso NDec(.Item("Fhyo5_1Kingaku1X")) + NDec(.Item("Fhyo5_1Kingaku2X")) _
                    - NDec(.Item("Fhyo5_1Kingaku3X")) >= Decimal.Zero _
                AndAlso NDec(.Item("Fhyo5_1Kingaku1D")) + NDec(.Item("Fhyo5_1Kingaku2D")) _
                    - NDec(.Item("Fhyo5_1Kingaku3D")) >= Decimal.Zero _
                AndAlso NDec(.Item("Fhyo5_1Kingaku1E")) + NDec(.Item("Fhyo5_1Kingaku2E")) _
                    - NDec(.Item("Fhyo5_1Kingaku3E")) >= Decimal.Zero) Then
                ' The test reads 1D, 1E, 3D and 3E after row 4 has been built. Entered row 1 tax
                ' and stored row 3 amounts therefore take part in the negative checks as well.
                wariaiF7 = True
            ElseIf NBool(drTekiyo.Item("JigyobunruiKbn")) Then
                ' This branch is reached only when the first test failed, meaning every row 2
                ' amount is zero and no column of 1 + 2 − 3 is negative, and JigyobunruiKbn is on.
                ' Here only negatives count. Any row 7 to 12 amount below zero, in columns A to C
                ' of form 5-2 or in D or E of this row, turns wariaiF7 on. Positive amounts leave
                ' it off.
                If NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku7A")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku7B")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku7C")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku8A")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku8B")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku8C")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku9A")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku9B")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku9C")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku10A")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku10B")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku10C")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku11A")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku11B")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku11C")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku12A")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku12B")) < Decimal.Zero _
                    OrElse NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku12C")) < Decimal.Zero _
                    OrElse NDec(.Item("Fhyo5_1Kingaku7D")) < Decimal.Zero _
                    OrElse NDec(.Item("Fhyo5_1Kingaku7E")) < Decimal.Zero _
                    OrElse NDec(.Item("Fhyo5_1Kingaku8D")) < Decimal.Zero _
                    OrElse NDec(.Item("Fhyo5_1Kingaku8E")) < Decimal.Zero _
                    OrElse NDec(.Item("Fhyo5_1Kingaku9D")) < Decimal.Zero _
                    OrElse NDec(.Item("Fhyo5_1Kingaku9E")) < Decimal.Zero _
                    OrElse NDec(.Item("Fhyo5_1Kingaku10D")) < Decimal.Zero _
                    OrElse NDec(.Item("Fhyo5_1Kingaku10E")) < Decimal.Zero _
                    OrElse NDec(.Item("Fhyo5_1Kingaku11D")) < Decimal.Zero _
                    OrElse NDec(.Item("Fhyo5_1Kingaku11E")) < Decimal.Zero _
                    OrElse NDec(.Item("Fhyo5_1Kingaku12D")) < Decimal.Zero _
                    OrElse NDec(.Item("Fhyo5_1Kingaku12E")) < Decimal.Zero Then
                    wariaiF7 = True
                Else
                    wariaiF7 = False
                End If
            Else
                ' JigyobunruiKbn is off and the first test failed, so the F columns become plain
                ' sums.
                wariaiF7 = False
            End If

            ' Row 5 is filled only with JigyobunruiKbn off. With it on, row 5 stays at the
            ' zero from the reset.
            If Not NBool(drTekiyo.Item("JigyobunruiKbn")) Then
                ' The lambda only binds drTekiyo to CalcKingaku5F53. 4D, 4E and 4F therefore all
                ' go through the same call with the same settings row.
                Dim funWariai As Func(Of Object, Decimal)
                funWariai = Function(kingaku As Object) CalcKingaku5F53(drTekiyo, kingaku)
                ' 5X is copied from form 5-2 and does not go through CalcKingaku5F53.
                .Item("Fhyo5_1Kingaku5X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku5X"))
                .Item("Fhyo5_1Kingaku5D") = funWariai(.Item("Fhyo5_1Kingaku4D"))
                .Item("Fhyo5_1Kingaku5E") = funWariai(.Item("Fhyo5_1Kingaku4E"))
                If wariaiF7 Then
                    ' Example: with wariaiF7 off, a 5X of 1,000, 5D of 2,000 and 5E of 3,000 give
                    ' a 5F of 6,000. With it on, 5F is whatever CalcKingaku5F53 returns for 4F,
                    ' whatever those three hold.
                    .Item("Fhyo5_1Kingaku5F") = funWariai(.Item("Fhyo5_1Kingaku4F"))
                Else
                    .Item("Fhyo5_1Kingaku5F") = NDec(.Item("Fhyo5_1Kingaku5X")) _
                                          + NDec(.Item("Fhyo5_1Kingaku5D")) _
                                          + NDec(.Item("Fhyo5_1Kingaku5E"))
                End If
            End If

            ' Rows 6 to 19 are filled only with JigyobunruiKbn on. Each F total is floored at
            ' zero, so the ratios and row 13F work on non-negative amounts.
            If NBool(drTekiyo.Item("JigyobunruiKbn")) Then
                ' 6X is refilled from form 5-2 only on this path. With JigyobunruiKbn off it keeps
                ' the zero from the reset.
                .Item("Fhyo5_1Kingaku6X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku6X"))
                If Not NBool(.Item("Fhyo5_1Kingaku6DKbn")) Then
                    ' 6D and 6E are the sums of rows 7 to 12 unless their flags keep an
                    ' entered total. They are not floored here; only 6F is.
                    .Item("Fhyo5_1Kingaku6D") = NDec(.Item("Fhyo5_1Kingaku7D")) + NDec(.Item("Fhyo5_1Kingaku8D")) _
                                          + NDec(.Item("Fhyo5_1Kingaku9D")) + NDec(.Item("Fhyo5_1Kingaku10D")) _
                                          + NDec(.Item("Fhyo5_1Kingaku11D")) + NDec(.Item("Fhyo5_1Kingaku12D"))
                End If
                If Not NBool(.Item("Fhyo5_1Kingaku6EKbn")) Then
                    .Item("Fhyo5_1Kingaku6E") = NDec(.Item("Fhyo5_1Kingaku7E")) + NDec(.Item("Fhyo5_1Kingaku8E")) _
                                          + NDec(.Item("Fhyo5_1Kingaku9E")) + NDec(.Item("Fhyo5_1Kingaku10E")) _
                                          + NDec(.Item("Fhyo5_1Kingaku11E")) + NDec(.Item("Fhyo5_1Kingaku12E"))
                End If
                ' 6F is the divisor for all six ratios and also gates the sub calls further down.
                ' A 6D or 6E kept by its flag therefore flows into every ratio.
                .Item("Fhyo5_1Kingaku6F") = NDec(.Item("Fhyo5_1Kingaku6X")) _
                                      + NDec(.Item("Fhyo5_1Kingaku6D")) _
                                      + NDec(.Item("Fhyo5_1Kingaku6E"))
                If NDec(.Item("Fhyo5_1Kingaku6F")) < 0 Then
                    .Item("Fhyo5_1Kingaku6F") = Decimal.Zero
                End If

                ' 7D and 7E are inputs with no Kbn flag, and this path never changes them. The
                ' values already on the row are summed as they stand, and the same holds for rows
                ' 8 to 12.
                .Item("Fhyo5_1Kingaku7X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku7X"))
                .Item("Fhyo5_1Kingaku7F") = NDec(.Item("Fhyo5_1Kingaku7X")) _
                                      + NDec(.Item("Fhyo5_1Kingaku7D")) _
                                      + NDec(.Item("Fhyo5_1Kingaku7E"))
                If NDec(.Item("Fhyo5_1Kingaku7F")) < 0 Then
                    .Item("Fhyo5_1Kingaku7F") = Decimal.Zero
                End If

                ' Row 7 is taken as a percentage of row 6F, passed through RoundDown with 1
                ' digit and then RoundFrom0To100. Example: 7F 300,000 and 6F 1,000,000 give
                ' 300,000 / 1,000,000 × 100 = 30.0. When 6F is zero the division is skipped:
                ' the ratio is 0 if the row is also zero, and 100 otherwise. Rows 8 to 12
                ' repeat this pattern. With its WariaiKbn flag on, the stored ratio is kept.
                If Not NBool(.Item("Fhyo5_1Kingaku7FWariaiKbn")) Then
                    If NDec(.Item("Fhyo5_1Kingaku6F")) = Decimal.Zero Then
                        If NDec(.Item("Fhyo5_1Kingaku7F")) = Decimal.Zero Then
                            .Item("Fhyo5_1Kingaku7FWariai") = Decimal.Zero
                        Else
                            .Item("Fhyo5_1Kingaku7FWariai") = 100D
                        End If
                    Else
                        ' Both operands are non-negative here. 7F and 6F were floored, and 6F is
                        ' non-zero on this path, so the percentage cannot come out negative.
                        .Item("Fhyo5_1Kingaku7FWariai") = RoundFrom0To100(Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku7F")) / NDec(.Item("Fhyo5_1Kingaku6F")) * 100D, 1))
                    End If
                End If

                ' Rows 8 to 12 repeat the row 7 steps with their own X, D and E. Each row is
                ' floored, and each ratio is divided by the same 6F.
                .Item("Fhyo5_1Kingaku8X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku8X"))
                .Item("Fhyo5_1Kingaku8F") = NDec(.Item("Fhyo5_1Kingaku8X")) _
                                      + NDec(.Item("Fhyo5_1Kingaku8D")) _
                                      + NDec(.Item("Fhyo5_1Kingaku8E"))
                If NDec(.Item("Fhyo5_1Kingaku8F")) < 0 Then
                    .Item("Fhyo5_1Kingaku8F") = Decimal.Zero
                End If

                If Not NBool(.Item("Fhyo5_1Kingaku8FWariaiKbn")) Then
                    If NDec(.Item("Fhyo5_1Kingaku6F")) = Decimal.Zero Then
                        If NDec(.Item("Fhyo5_1Kingaku8F")) = Decimal.Zero Then
                            .Item("Fhyo5_1Kingaku8FWariai") = Decimal.Zero
                        Else
                            .Item("Fhyo5_1Kingaku8FWariai") = 100D
                        End If
                    Else
                        .Item("Fhyo5_1Kingaku8FWariai") = RoundFrom0To100(Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku8F")) / NDec(.Item("Fhyo5_1Kingaku6F")) * 100D, 1))
                    End If
                End If

                .Item("Fhyo5_1Kingaku9X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku9X"))
                .Item("Fhyo5_1Kingaku9F") = NDec(.Item("Fhyo5_1Kingaku9X")) _
                                      + NDec(.Item("Fhyo5_1Kingaku9D")) _
                                      + NDec(.Item("Fhyo5_1Kingaku9E"))
                If NDec(.Item("Fhyo5_1Kingaku9F")) < 0 Then
                    .Item("Fhyo5_1Kingaku9F") = Decimal.Zero
                End If

                If Not NBool(.Item("Fhyo5_1Kingaku9FWariaiKbn")) Then
                    If NDec(.Item("Fhyo5_1Kingaku6F")) = Decimal.Zero Then
                        If NDec(.Item("Fhyo5_1Kingaku9F")) = Decimal.Zero Then
                            .Item("Fhyo5_1Kingaku9FWariai") = Decimal.Zero
                        Else
                            .Item("Fhyo5_1Kingaku9FWariai") = 100D
                        End If
                    Else
                        .Item("Fhyo5_1Kingaku9FWariai") = RoundFrom0To100(Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku9F")) / NDec(.Item("Fhyo5_1Kingaku6F")) * 100D, 1))
                    End If
                End If

                .Item("Fhyo5_1Kingaku10X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku10X"))
                .Item("Fhyo5_1Kingaku10F") = NDec(.Item("Fhyo5_1Kingaku10X")) _
                                       + NDec(.Item("Fhyo5_1Kingaku10D")) _
                                       + NDec(.Item("Fhyo5_1Kingaku10E"))
                If NDec(.Item("Fhyo5_1Kingaku10F")) < 0 Then
                    .Item("Fhyo5_1Kingaku10F") = Decimal.Zero
                End If

                If Not NBool(.Item("Fhyo5_1Kingaku10FWariaiKbn")) Then
                    If NDec(.Item("Fhyo5_1Kingaku6F")) = Decimal.Zero Then
                        If NDec(.Item("Fhyo5_1Kingaku10F")) = Decimal.Zero Then
                            .Item("Fhyo5_1Kingaku10FWariai") = Decimal.Zero
                        Else
                            .Item("Fhyo5_1Kingaku10FWariai") = 100D
                        End If
                    Else
                        .Item("Fhyo5_1Kingaku10FWariai") = RoundFrom0To100(Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku10F")) / NDec(.Item("Fhyo5_1Kingaku6F")) * 100D, 1))
                    End If
                End If

                .Item("Fhyo5_1Kingaku11X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku11X"))
                .Item("Fhyo5_1Kingaku11F") = NDec(.Item("Fhyo5_1Kingaku11X")) _
                                       + NDec(.Item("Fhyo5_1Kingaku11D")) _
                                       + NDec(.Item("Fhyo5_1Kingaku11E"))
                If NDec(.Item("Fhyo5_1Kingaku11F")) < 0 Then
                    .Item("Fhyo5_1Kingaku11F") = Decimal.Zero
                End If

                If Not NBool(.Item("Fhyo5_1Kingaku11FWariaiKbn")) Then
                    If NDec(.Item("Fhyo5_1Kingaku6F")) = Decimal.Zero Then
                        If NDec(.Item("Fhyo5_1Kingaku11F")) = Decimal.Zero Then
                            .Item("Fhyo5_1Kingaku11FWariai") = Decimal.Zero
                        Else
                            .Item("Fhyo5_1Kingaku11FWariai") = 100D
                        End If
                    Else
                        .Item("Fhyo5_1Kingaku11FWariai") = RoundFrom0To100(Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku11F")) / NDec(.Item("Fhyo5_1Kingaku6F")) * 100D, 1))
                    End If
                End If

                .Item("Fhyo5_1Kingaku12X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku12X"))
                .Item("Fhyo5_1Kingaku12F") = NDec(.Item("Fhyo5_1Kingaku12X")) _
                                       + NDec(.Item("Fhyo5_1Kingaku12D")) _
                                       + NDec(.Item("Fhyo5_1Kingaku12E"))
                If NDec(.Item("Fhyo5_1Kingaku12F")) < 0 Then
                    .Item("Fhyo5_1Kingaku12F") = Decimal.Zero
                End If

                If Not NBool(.Item("Fhyo5_1Kingaku12FWariaiKbn")) Then
                    If NDec(.Item("Fhyo5_1Kingaku6F")) = Decimal.Zero Then
                        If NDec(.Item("Fhyo5_1Kingaku12F")) = Decimal.Zero Then
                            .Item("Fhyo5_1Kingaku12FWariai") = Decimal.Zero
                        Else
                            .Item("Fhyo5_1Kingaku12FWariai") = 100D
                        End If
                    Else
                        .Item("Fhyo5_1Kingaku12FWariai") = RoundFrom0To100(Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku12F")) / NDec(.Item("Fhyo5_1Kingaku6F")) * 100D, 1))
                    End If
                End If

                ' Rows 14 to 19 are the tax on rows 7 to 12: D at 6.24% and E at 7.8%. For
                ' example, a 7D of 500,000 gives 14D = 31,200. 14X is copied from form 5-2
                ' through RoundDown with 0 digits. Rows 15 to 19 follow the same pattern.
                .Item("Fhyo5_1Kingaku14X") = Math.RoundDown(NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku14X")), 0)
                ' The flag guards only the derived tax. An entered 14D survives even when 7D
                ' changes, and row 13 and the row 20 weights then use the entered figure.
                If Not NBool(.Item("Fhyo5_1Kingaku14DKbn")) Then
                    .Item("Fhyo5_1Kingaku14D") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku7D")) * 6.24D / 100D, 0)
                End If
                If Not NBool(.Item("Fhyo5_1Kingaku14EKbn")) Then
                    .Item("Fhyo5_1Kingaku14E") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku7E")) * 7.8D / 100D, 0)
                End If
                .Item("Fhyo5_1Kingaku14F") = NDec(.Item("Fhyo5_1Kingaku14X")) _
                                       + NDec(.Item("Fhyo5_1Kingaku14D")) _
                                       + NDec(.Item("Fhyo5_1Kingaku14E"))
                ' Only 14F is floored. 14D and 14E keep a negative value when 7D or 7E is
                ' negative.
                If NDec(.Item("Fhyo5_1Kingaku14F")) < 0 Then
                    .Item("Fhyo5_1Kingaku14F") = Decimal.Zero
                End If

                .Item("Fhyo5_1Kingaku15X") = Math.RoundDown(NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku15X")), 0)
                If Not NBool(.Item("Fhyo5_1Kingaku15DKbn")) Then
                    .Item("Fhyo5_1Kingaku15D") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku8D")) * 6.24D / 100D, 0)
                End If
                If Not NBool(.Item("Fhyo5_1Kingaku15EKbn")) Then
                    .Item("Fhyo5_1Kingaku15E") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku8E")) * 7.8D / 100D, 0)
                End If
                .Item("Fhyo5_1Kingaku15F") = NDec(.Item("Fhyo5_1Kingaku15X")) _
                                       + NDec(.Item("Fhyo5_1Kingaku15D")) _
                                       + NDec(.Item("Fhyo5_1Kingaku15E"))
                If NDec(.Item("Fhyo5_1Kingaku15F")) < 0 Then
                    .Item("Fhyo5_1Kingaku15F") = Decimal.Zero
                End If

                .Item("Fhyo5_1Kingaku16X") = Math.RoundDown(NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku16X")), 0)
                If Not NBool(.Item("Fhyo5_1Kingaku16DKbn")) Then
                    .Item("Fhyo5_1Kingaku16D") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku9D")) * 6.24D / 100D, 0)
                End If
                If Not NBool(.Item("Fhyo5_1Kingaku16EKbn")) Then
                    .Item("Fhyo5_1Kingaku16E") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku9E")) * 7.8D / 100D, 0)
                End If
                .Item("Fhyo5_1Kingaku16F") = NDec(.Item("Fhyo5_1Kingaku16X")) _
                                       + NDec(.Item("Fhyo5_1Kingaku16D")) _
                                       + NDec(.Item("Fhyo5_1Kingaku16E"))
                If NDec(.Item("Fhyo5_1Kingaku16F")) < 0 Then
                    .Item("Fhyo5_1Kingaku16F") = Decimal.Zero
                End If

                .Item("Fhyo5_1Kingaku17X") = Math.RoundDown(NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku17X")), 0)
                If Not NBool(.Item("Fhyo5_1Kingaku17DKbn")) Then
                    .Item("Fhyo5_1Kingaku17D") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku10D")) * 6.24D / 100D, 0)
                End If
                If Not NBool(.Item("Fhyo5_1Kingaku17EKbn")) Then
                    .Item("Fhyo5_1Kingaku17E") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku10E")) * 7.8D / 100D, 0)
                End If
                .Item("Fhyo5_1Kingaku17F") = NDec(.Item("Fhyo5_1Kingaku17X")) _
                                       + NDec(.Item("Fhyo5_1Kingaku17D")) _
                                       + NDec(.Item("Fhyo5_1Kingaku17E"))
                If NDec(.Item("Fhyo5_1Kingaku17F")) < 0 Then
                    .Item("Fhyo5_1Kingaku17F") = Decimal.Zero
                End If

                .Item("Fhyo5_1Kingaku18X") = Math.RoundDown(NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku18X")), 0)
                If Not NBool(.Item("Fhyo5_1Kingaku18DKbn")) Then
                    .Item("Fhyo5_1Kingaku18D") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku11D")) * 6.24D / 100D, 0)
                End If
                If Not NBool(.Item("Fhyo5_1Kingaku18EKbn")) Then
                    .Item("Fhyo5_1Kingaku18E") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku11E")) * 7.8D / 100D, 0)
                End If
                .Item("Fhyo5_1Kingaku18F") = NDec(.Item("Fhyo5_1Kingaku18X")) _
                                       + NDec(.Item("Fhyo5_1Kingaku18D")) _
                                       + NDec(.Item("Fhyo5_1Kingaku18E"))
                If NDec(.Item("Fhyo5_1Kingaku18F")) < 0 Then
                    .Item("Fhyo5_1Kingaku18F") = Decimal.Zero
                End If

                .Item("Fhyo5_1Kingaku19X") = Math.RoundDown(NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku19X")), 0)
                If Not NBool(.Item("Fhyo5_1Kingaku19DKbn")) Then
                    .Item("Fhyo5_1Kingaku19D") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku12D")) * 6.24D / 100D, 0)
                End If
                If Not NBool(.Item("Fhyo5_1Kingaku19EKbn")) Then
                    .Item("Fhyo5_1Kingaku19E") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku12E")) * 7.8D / 100D, 0)
                End If
                .Item("Fhyo5_1Kingaku19F") = NDec(.Item("Fhyo5_1Kingaku19X")) _
                                       + NDec(.Item("Fhyo5_1Kingaku19D")) _
                                       + NDec(.Item("Fhyo5_1Kingaku19E"))
                If NDec(.Item("Fhyo5_1Kingaku19F")) < 0 Then
                    .Item("Fhyo5_1Kingaku19F") = Decimal.Zero
                End If

                ' Row 13 D and E count negative rows 14 to 19 as zero. This matches the Max
                ' terms in the row 20 formulas, so the weights there are divided by the same
                ' total. 13F needs no Max because rows 14F to 19F were floored above.
                .Item("Fhyo5_1Kingaku13X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku13X"))
                .Item("Fhyo5_1Kingaku13D") = System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku14D"))) _
                                       + System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku15D"))) _
                                       + System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku16D"))) _
                                       + System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku17D"))) _
                                       + System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku18D"))) _
                                       + System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku19D")))
                .Item("Fhyo5_1Kingaku13E") = System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku14E"))) _
                                       + System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku15E"))) _
                                       + System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku16E"))) _
                                       + System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku17E"))) _
                                       + System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku18E"))) _
                                       + System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku19E")))
                .Item("Fhyo5_1Kingaku13F") = NDec(.Item("Fhyo5_1Kingaku14F")) _
                                       + NDec(.Item("Fhyo5_1Kingaku15F")) _
                                       + NDec(.Item("Fhyo5_1Kingaku16F")) _
                                       + NDec(.Item("Fhyo5_1Kingaku17F")) _
                                       + NDec(.Item("Fhyo5_1Kingaku18F")) _
                                       + NDec(.Item("Fhyo5_1Kingaku19F"))

            End If

            '各行の計算式、計算結果の採用項目のチェック
            Dim keisanshiki20Dk As Boolean = False
            ' The six flags are passed to ShiireZeiCalcSub_F51_10P in declaration order, once for
            ' each of columns D, E and F. They are computed once and shared by all three calls.
            Dim keisanshiki21Dk As Boolean = False
            Dim keisanshiki22Dk As Boolean = False
            Dim keisanshiki23Dk As Boolean = False
            Dim keisanshiki24Dk As Boolean = False
            Dim keisanshiki25Dk As Boolean = False

            ' A row counts towards this total when any of its amounts in columns A to E is
            ' non-zero, negative amounts included. The count gates the later formulas: 2 or
            ' more enables row 21, and 3 or more enables ShiireZeiCalcSub_F51_10P.
            Dim keisanshikiDkCount As Integer = 0

            ' This check runs whatever JigyobunruiKbn holds, but the count is read only inside
            ' JigyobunruiKbn branches. The Then part is empty, so all the work happens in the
            ' Else.
            If NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku7A")) = Decimal.Zero _
                    AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku7B")) = Decimal.Zero _
                    AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku7C")) = Decimal.Zero _
                    AndAlso NDec(.Item("Fhyo5_1Kingaku7D")) = Decimal.Zero _
                    AndAlso NDec(.Item("Fhyo5_1Kingaku7E")) = Decimal.Zero Then
            Else
                ' Row 7 sets keisanshiki20Dk. Each later block moves on by one, up to row 12,
                ' which sets keisanshiki25Dk.
                keisanshiki20Dk = True
                keisanshikiDkCount += 1
            End If
            If NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku8A")) = Decimal.Zero _
                    AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku8B")) = Decimal.Zero _
                    AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku8C")) = Decimal.Zero _
                    AndAlso NDec(.Item("Fhyo5_1Kingaku8D")) = Decimal.Zero _
                    AndAlso NDec(.Item("Fhyo5_1Kingaku8E")) = Decimal.Zero Then
            Else
                keisanshiki21Dk = True
                keisanshikiDkCount += 1
            End If
            If NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku9A")) = Decimal.Zero _
                    AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku9B")) = Decimal.Zero _
                    AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku9C")) = Decimal.Zero _
                    AndAlso NDec(.Item("Fhyo5_1Kingaku9D")) = Decimal.Zero _
                    AndAlso NDec(.Item("Fhyo5_1Kingaku9E")) = Decimal.Zero Then
            Else
                keisanshiki22Dk = True
                keisanshikiDkCount += 1
            End If
            If NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku10A")) = Decimal.Zero _
                      AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku10B")) = Decimal.Zero _
                      AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku10C")) = Decimal.Zero _
                      AndAlso NDec(.Item("Fhyo5_1Kingaku10D")) = Decimal.Zero _
                      AndAlso NDec(.Item("Fhyo5_1Kingaku10E")) = Decimal.Zero Then
            Else
                keisanshiki23Dk = True
                keisanshikiDkCount += 1
            End If
            If NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku11A")) = Decimal.Zero _
                    AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku11B")) = Decimal.Zero _
                    AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku11C")) = Decimal.Zero _
                    AndAlso NDec(.Item("Fhyo5_1Kingaku11D")) = Decimal.Zero _
                    AndAlso NDec(.Item("Fhyo5_1Kingaku11E")) = Decimal.Zero Then
            Else
                keisanshiki24Dk = True
                keisanshikiDkCount += 1
            End If
            If NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku12A")) = Decimal.Zero _
                    AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku12B")) = Decimal.Zero _
                    AndAlso NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku12C")) = Decimal.Zero _
                    AndAlso NDec(.Item("Fhyo5_1Kingaku12D")) = Decimal.Zero _
                    AndAlso NDec(.Item("Fhyo5_1Kingaku12E")) = Decimal.Zero Then
            Else
                keisanshiki25Dk = True
                keisanshikiDkCount += 1
            End If

            ' Rows are tested from 12 up to 7 and each hit overwrites the one before, so the
            ' lowest row number with a ratio of 75 or more wins, and that row also carries the
            ' highest rate. Example: row 7 at 40.0 and row 8 at 80.0 give 0.8 and "2". Testing
            ' in the other order would keep a smaller rate. If no ratio reaches 75, the rate
            ' stays 0 and the string stays empty, so row 21 works out to zero.
            Dim nominWariaiMax As Decimal = Decimal.Zero
            Dim sangakuWariaiStr As String = String.Empty
            ' The test is 75 or more, so a ratio of exactly 75.0 counts. The ratios read here are
            ' the values recomputed or kept on the JigyobunruiKbn path; with it off, every ratio
            ' was cleared above.
            If NDec(.Item("Fhyo5_1Kingaku12FWariai")) >= 75D Then '12行
                nominWariaiMax = 0.4D
                sangakuWariaiStr = "6"
            End If
            If NDec(.Item("Fhyo5_1Kingaku11FWariai")) >= 75D Then '11行
                nominWariaiMax = 0.5D
                sangakuWariaiStr = "5"
            End If
            If NDec(.Item("Fhyo5_1Kingaku10FWariai")) >= 75D Then '10行
                nominWariaiMax = 0.6D
                sangakuWariaiStr = "4"
            End If
            If NDec(.Item("Fhyo5_1Kingaku9FWariai")) >= 75D Then '9行
                nominWariaiMax = 0.7D
                sangakuWariaiStr = "3"
            End If
            If NDec(.Item("Fhyo5_1Kingaku8FWariai")) >= 75D Then '8行
                nominWariaiMax = 0.8D
                sangakuWariaiStr = "2"
            End If
            If NDec(.Item("Fhyo5_1Kingaku7FWariai")) >= 75D Then '7行
                nominWariaiMax = 0.9D
                sangakuWariaiStr = "1"
            End If

            ' Rows 20 to 36 X are copied only with JigyobunruiKbn on. With it off, every F
            ' value from 20 to 36 stays zero, so the choice below falls back to formula 20.
            If NBool(drTekiyo.Item("JigyobunruiKbn")) Then
                ' Only X is copied for rows 20 to 36. No statement in this method body computes D
                ' or E for rows 22 to 36. Those columns hold the reset value, a flagged value or
                ' whatever ShiireZeiCalcSub_F51_10P leaves in ds.
                .Item("Fhyo5_1Kingaku20X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku20X"))
                .Item("Fhyo5_1Kingaku21X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku21X"))
                .Item("Fhyo5_1Kingaku22X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku22X"))
                .Item("Fhyo5_1Kingaku23X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku23X"))
                .Item("Fhyo5_1Kingaku24X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku24X"))
                .Item("Fhyo5_1Kingaku25X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku25X"))
                .Item("Fhyo5_1Kingaku26X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku26X"))
                .Item("Fhyo5_1Kingaku27X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku27X"))
                .Item("Fhyo5_1Kingaku28X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku28X"))
                .Item("Fhyo5_1Kingaku29X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku29X"))
                .Item("Fhyo5_1Kingaku30X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku30X"))
                .Item("Fhyo5_1Kingaku31X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku31X"))
                .Item("Fhyo5_1Kingaku32X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku32X"))
                .Item("Fhyo5_1Kingaku33X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku33X"))
                .Item("Fhyo5_1Kingaku34X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku34X"))
                .Item("Fhyo5_1Kingaku35X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku35X"))
                .Item("Fhyo5_1Kingaku36X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku36X"))
            End If

            If NBool(drTekiyo.Item("JigyobunruiKbn")) Then
                '20行目以降
                Try
                    ' With 20DKbn on, the whole calculation is skipped and the stored 20D is kept,
                    ' even when 13D is zero.
                    If Not NBool(.Item("Fhyo5_1Kingaku20DKbn")) Then
                        ' The guard on 13D matters because only OverflowException is caught
                        ' below. A zero divisor would raise a different exception that is not
                        ' handled here.
                        If (NDec(.Item("Fhyo5_1Kingaku13D")) <> Decimal.Zero) Then
                            ' Row 20 D spreads 4D by the weighted rates of rows 14 to 19: 4D ×
                            ' (sum of each row × its rate, each term through RoundDown) / 13D,
                            ' with rates from 0.9 down to 0.4. Example: 14D 10,000, 15D 5,000,
                            ' the rest zero, 13D 15,000 and 4D 120,000 give 9,000 + 4,000 =
                            ' 13,000, then 120,000 × 13,000 / 15,000 = 104,000.
                            .Item("Fhyo5_1Kingaku20D") = _
                                Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku4D")) * _
                                          (Math.RoundDown(System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku14D"))) * 0.9D, 0) _
                                           + Math.RoundDown(System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku15D"))) * 0.8D, 0) _
                                           + Math.RoundDown(System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku16D"))) * 0.7D, 0) _
                                           + Math.RoundDown(System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku17D"))) * 0.6D, 0) _
                                           + Math.RoundDown(System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku18D"))) * 0.5D, 0) _
                                           + Math.RoundDown(System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku19D"))) * 0.4D, 0)) _
                                          / NDec(.Item("Fhyo5_1Kingaku13D")), 0)
                        Else
                            ' A 13D of zero means no positive tax in rows 14 to 19 D, so there are
                            ' no weights and 20D is set to zero.
                            .Item("Fhyo5_1Kingaku20D") = Decimal.Zero
                        End If
                    End If
                Catch ex As OverflowException
                    ' 4D is multiplied by the weighted sum before dividing, so two large
                    ' amounts can exceed the Decimal range. The failure is logged and 20D
                    ' falls back to zero instead of stopping the whole calculation.
                    Logger.Instance.WriteLine(LogLevel.ERR, "消費税計算処理(金額20D)でオーバーフローが発生しました。")
                    ' Each failure writes two log lines: a fixed message naming the column, then
                    ' the exception text.
                    Logger.Instance.WriteLine(LogLevel.ERR, ex.ToString())
                    ' Only 20D falls back. The steps for 21D and the D sub call after the Try
                    ' still run.
                    .Item("Fhyo5_1Kingaku20D") = Decimal.Zero
                End Try

                ' Row 21 D needs at least two types present; otherwise 21D keeps the value
                ' left by the reset or its flag.
                If keisanshikiDkCount >= 2 Then
                    ' Example: a 4D of 200,000 at a rate of 0.8 gives 160,000. If no ratio reached
                    ' 75, the rate is 0 and 21D becomes 0 even though at least two types are
                    ' present.
                    If Not NBool(.Item("Fhyo5_1Kingaku21DKbn")) Then
                        .Item("Fhyo5_1Kingaku21D") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku4D")) * nominWariaiMax, 0)
                    End If
                End If
                ' A count of 3 or more also passed the test above, so 20D and 21D are already on
                ' the row when ds is handed to the sub call.
                If keisanshikiDkCount >= 3 Then
                    ' Both gates are needed: 6F is the total the ratios were taken from, and 13D
                    ' is the divisor of the row 20 weights. If either is zero, the sub call is
                    ' skipped and rows 22 to 36 D stay as reset or flagged.
                    If Not NDec(.Item("Fhyo5_1Kingaku6F")) = Decimal.Zero AndAlso _
                            Not NDec(.Item("Fhyo5_1Kingaku13D")) = Decimal.Zero Then
                        ' The returned DataSet replaces ds. The With block keeps using the row
                        ' fetched at the top, so later steps see what this call writes only
                        ' while ds still holds that same row.
                        ds = ShiireZeiCalcSub_F51_10P(ds, "D", keisanshiki20Dk, keisanshiki21Dk, keisanshiki22Dk, keisanshiki23Dk, _
                                                      keisanshiki24Dk, keisanshiki25Dk)
                    End If
                End If

            End If

            ' Columns D and E are handled in two separate blocks under the same switch. Both use
            ' the same type count, type flags and deemed rate.
            If NBool(drTekiyo.Item("JigyobunruiKbn")) Then
                '20行目以降
                Try
                    ' Column E repeats the column D steps, using the E amounts and E flags.
                    If Not NBool(.Item("Fhyo5_1Kingaku20EKbn")) Then
                        ' Column E starts only after column D, including its sub call, has
                        ' finished. Its own flags, 4E and 13E drive the result, and no D value is
                        ' read.
                        If NDec(.Item("Fhyo5_1Kingaku13E")) <> Decimal.Zero Then
                            .Item("Fhyo5_1Kingaku20E") = _
                                Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku4E")) * _
                                          (Math.RoundDown(System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku14E"))) * 0.9D, 0) _
                                           + Math.RoundDown(System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku15E"))) * 0.8D, 0) _
                                           + Math.RoundDown(System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku16E"))) * 0.7D, 0) _
                                           + Math.RoundDown(System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku17E"))) * 0.6D, 0) _
                                           + Math.RoundDown(System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku18E"))) * 0.5D, 0) _
                                           + Math.RoundDown(System.Math.Max(Decimal.Zero, NDec(.Item("Fhyo5_1Kingaku19E"))) * 0.4D, 0)) _
                                          / NDec(.Item("Fhyo5_1Kingaku13E")), 0)
                        Else
                            ' As for column D, no positive tax in rows 14 to 19 E means no
                            ' weights, so 20E is zero.
                            .Item("Fhyo5_1Kingaku20E") = Decimal.Zero
                        End If
                    End If
                Catch ex As OverflowException
                    Logger.Instance.WriteLine(LogLevel.ERR, "消費税計算処理(金額20E)でオーバーフローが発生しました。")
                    Logger.Instance.WriteLine(LogLevel.ERR, ex.ToString())
                    ' 20E falls back to zero, and 21E and the E sub call still run.
                    .Item("Fhyo5_1Kingaku20E") = Decimal.Zero
                End Try

                If keisanshikiDkCount >= 2 Then
                    If Not NBool(.Item("Fhyo5_1Kingaku21EKbn")) Then
                        ' This uses the same nominWariaiMax as 21D. The rate comes from the
                        ' F-column ratios, so D, E and F share one rate.
                        .Item("Fhyo5_1Kingaku21E") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku4E")) * nominWariaiMax, 0)
                    End If
                End If
                If keisanshikiDkCount >= 3 Then
                    ' The gate uses 13E, so the E call can run while the D call was skipped, or
                    ' the other way round.
                    If Not NDec(.Item("Fhyo5_1Kingaku6F")) = Decimal.Zero AndAlso _
                            Not NDec(.Item("Fhyo5_1Kingaku13E")) = Decimal.Zero Then
                        ' The argument list is the same as for the D call, with "E" as the column.
                        ds = ShiireZeiCalcSub_F51_10P(ds, "E", keisanshiki20Dk, keisanshiki21Dk, keisanshiki22Dk, keisanshiki23Dk, _
                                                      keisanshiki24Dk, keisanshiki25Dk)
                    End If
                End If

            End If

            If NBool(drTekiyo.Item("JigyobunruiKbn")) Then
                ' With wariaiF7, rows 20 and 21 F are worked out from the F totals. Rows 22 to
                ' 36 F are set only by the sub call for three or more types, and stay zero
                ' otherwise.
                If wariaiF7 Then
                    '20行目以降
                    Try
                        ' 13F is a sum of floored rows, so it is zero only when all of 14F to 19F
                        ' are zero. In that case 20F is set to zero.
                        If Not NDec(.Item("Fhyo5_1Kingaku13F")) = Decimal.Zero Then
                            ' Rows 14F to 19F were floored at zero when they were computed, so
                            ' this F formula has no Max terms, unlike the D and E formulas.
                            .Item("Fhyo5_1Kingaku20F") = _
                                Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku4F")) * _
                                          (Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku14F")) * 0.9D, 0) _
                                           + Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku15F")) * 0.8D, 0) _
                                           + Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku16F")) * 0.7D, 0) _
                                           + Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku17F")) * 0.6D, 0) _
                                           + Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku18F")) * 0.5D, 0) _
                                           + Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku19F")) * 0.4D, 0)) _
                                          / NDec(.Item("Fhyo5_1Kingaku13F")), 0)
                        Else
                            .Item("Fhyo5_1Kingaku20F") = Decimal.Zero
                        End If
                    Catch ex As OverflowException
                        Logger.Instance.WriteLine(LogLevel.ERR, "消費税計算処理(金額20F)でオーバーフローが発生しました。")
                        Logger.Instance.WriteLine(LogLevel.ERR, ex.ToString())
                        ' On overflow 20F is set to zero. 21F and the F sub call below still run.
                        .Item("Fhyo5_1Kingaku20F") = Decimal.Zero
                    End Try

                    ' 21F has no flag, so here it is always recomputed from 4F.
                    If keisanshikiDkCount >= 2 Then
                        ' Example: a 4F of 300,000 at a rate of 0.7 gives 210,000.
                        .Item("Fhyo5_1Kingaku21F") = Math.RoundDown(NDec(.Item("Fhyo5_1Kingaku4F")) * nominWariaiMax, 0)
                    End If
                    If keisanshikiDkCount >= 3 Then
                        If Not NDec(.Item("Fhyo5_1Kingaku6F")) = Decimal.Zero AndAlso _
                                Not NDec(.Item("Fhyo5_1Kingaku13F")) = Decimal.Zero Then
                            ' The F call runs only on the wariaiF7 path. Without it, rows 22 to 36
                            ' F are the plain sums below.
                            ds = ShiireZeiCalcSub_F51_10P(ds, "F", keisanshiki20Dk, keisanshiki21Dk, keisanshiki22Dk, keisanshiki23Dk, _
                                                          keisanshiki24Dk, keisanshiki25Dk)
                        End If
                    End If
                Else
                    ' 20行目以降
                    .Item("Fhyo5_1Kingaku20F") = NDec(.Item("Fhyo5_1Kingaku20X")) + NDec(.Item("Fhyo5_1Kingaku20D")) + NDec(.Item("Fhyo5_1Kingaku20E"))
                    ' Without wariaiF7, each row's F is X + D + E, using whatever D and E
                    ' values the steps above or the flags left.
                    .Item("Fhyo5_1Kingaku21F") = NDec(.Item("Fhyo5_1Kingaku21X")) + NDec(.Item("Fhyo5_1Kingaku21D")) + NDec(.Item("Fhyo5_1Kingaku21E"))
                    ' Rows 22 to 36 D and E hold whatever the D and E sub calls, the flags or the
                    ' reset left. A sub call that ran for D or E therefore also shapes these
                    ' totals.
                    .Item("Fhyo5_1Kingaku22F") = NDec(.Item("Fhyo5_1Kingaku22X")) + NDec(.Item("Fhyo5_1Kingaku22D")) + NDec(.Item("Fhyo5_1Kingaku22E"))
                    .Item("Fhyo5_1Kingaku23F") = NDec(.Item("Fhyo5_1Kingaku23X")) + NDec(.Item("Fhyo5_1Kingaku23D")) + NDec(.Item("Fhyo5_1Kingaku23E"))
                    .Item("Fhyo5_1Kingaku24F") = NDec(.Item("Fhyo5_1Kingaku24X")) + NDec(.Item("Fhyo5_1Kingaku24D")) + NDec(.Item("Fhyo5_1Kingaku24E"))
                    .Item("Fhyo5_1Kingaku25F") = NDec(.Item("Fhyo5_1Kingaku25X")) + NDec(.Item("Fhyo5_1Kingaku25D")) + NDec(.Item("Fhyo5_1Kingaku25E"))
                    .Item("Fhyo5_1Kingaku26F") = NDec(.Item("Fhyo5_1Kingaku26X")) + NDec(.Item("Fhyo5_1Kingaku26D")) + NDec(.Item("Fhyo5_1Kingaku26E"))
                    .Item("Fhyo5_1Kingaku27F") = NDec(.Item("Fhyo5_1Kingaku27X")) + NDec(.Item("Fhyo5_1Kingaku27D")) + NDec(.Item("Fhyo5_1Kingaku27E"))
                    .Item("Fhyo5_1Kingaku28F") = NDec(.Item("Fhyo5_1Kingaku28X")) + NDec(.Item("Fhyo5_1Kingaku28D")) + NDec(.Item("Fhyo5_1Kingaku28E"))
                    .Item("Fhyo5_1Kingaku29F") = NDec(.Item("Fhyo5_1Kingaku29X")) + NDec(.Item("Fhyo5_1Kingaku29D")) + NDec(.Item("Fhyo5_1Kingaku29E"))
                    .Item("Fhyo5_1Kingaku30F") = NDec(.Item("Fhyo5_1Kingaku30X")) + NDec(.Item("Fhyo5_1Kingaku30D")) + NDec(.Item("Fhyo5_1Kingaku30E"))
                    .Item("Fhyo5_1Kingaku31F") = NDec(.Item("Fhyo5_1Kingaku31X")) + NDec(.Item("Fhyo5_1Kingaku31D")) + NDec(.Item("Fhyo5_1Kingaku31E"))
                    .Item("Fhyo5_1Kingaku32F") = NDec(.Item("Fhyo5_1Kingaku32X")) + NDec(.Item("Fhyo5_1Kingaku32D")) + NDec(.Item("Fhyo5_1Kingaku32E"))
                    .Item("Fhyo5_1Kingaku33F") = NDec(.Item("Fhyo5_1Kingaku33X")) + NDec(.Item("Fhyo5_1Kingaku33D")) + NDec(.Item("Fhyo5_1Kingaku33E"))
                    .Item("Fhyo5_1Kingaku34F") = NDec(.Item("Fhyo5_1Kingaku34X")) + NDec(.Item("Fhyo5_1Kingaku34D")) + NDec(.Item("Fhyo5_1Kingaku34E"))
                    .Item("Fhyo5_1Kingaku35F") = NDec(.Item("Fhyo5_1Kingaku35X")) + NDec(.Item("Fhyo5_1Kingaku35D")) + NDec(.Item("Fhyo5_1Kingaku35E"))
                    .Item("Fhyo5_1Kingaku36F") = NDec(.Item("Fhyo5_1Kingaku36X")) + NDec(.Item("Fhyo5_1Kingaku36D")) + NDec(.Item("Fhyo5_1Kingaku36E"))
                End If

                If keisanshikiDkCount >= 2 Then
                    ' Because the Then part is empty, 21FMinashi stays DBNull when every row 21
                    ' amount is zero or negative. A negative 21X with zero 21D and 21E therefore
                    ' does not qualify.
                    If NDec(.Item("Fhyo5_1Kingaku21X")) <= Decimal.Zero AndAlso NDec(.Item("Fhyo5_1Kingaku21D")) <= Decimal.Zero AndAlso NDec(.Item("Fhyo5_1Kingaku21E")) <= Decimal.Zero Then

                    Else
                        ' 21FMinashi records which of rows 7 to 12 set the rate, as "1" to
                        ' "6". It is written only when at least two types are present and row
                        ' 21 has a positive amount; otherwise it stays DBNull from the reset.
                        ' If no ratio reached 75, the recorded string is empty.
                        .Item("Fhyo5_1Kingaku21FMinashi") = sangakuWariaiStr
                    End If
                End If
            End If

            '簡易課税分の金額(F)から計算式を採用
            If Not NBool(.Item("Fhyo5_1Keisanshiki37FKbn")) Then
                ' With 37FKbn on, the stored formula code is kept, and it still drives the 37
                ' D, E and F values below.
                Dim defKingaku As Decimal = Decimal.Zero
                ' A row replaces the choice only when it is strictly greater, so on a tie the
                ' lower row number is kept. Example: 20F 100,000, 21F 120,000 and 22F 120,000
                ' pick "21".
                If NDec(.Item("Fhyo5_1Kingaku20F")) > defKingaku Then
                    ' Rows are scanned from 20 upwards, and defKingaku always carries the largest
                    ' F seen so far.
                    .Item("Fhyo5_1Keisanshiki37F") = "20"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku20F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku21F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "21"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku21F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku22F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "22"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku22F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku23F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "23"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku23F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku24F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "24"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku24F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku25F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "25"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku25F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku26F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "26"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku26F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku27F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "27"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku27F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku28F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "28"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku28F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku29F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "29"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku29F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku30F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "30"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku30F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku31F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "31"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku31F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku32F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "32"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku32F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku33F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "33"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku33F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku34F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "34"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku34F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku35F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "35"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku35F"))
                End If
                If NDec(.Item("Fhyo5_1Kingaku36F")) > defKingaku Then
                    .Item("Fhyo5_1Keisanshiki37F") = "36"
                    defKingaku = NDec(.Item("Fhyo5_1Kingaku36F"))
                End If

                ' Strict comparison means nothing beats zero. If every row from 20 to 36 is
                ' zero or negative, defKingaku stays zero and formula 20 is recorded.
                If defKingaku = Decimal.Zero Then
                    ' When no row is positive, none of the assignments above ran. Without this
                    ' step the code would stay DBNull from the reset.
                    .Item("Fhyo5_1Keisanshiki37F") = "20"
                End If
            End If

            ' 37X is copied from form 5-2 whatever formula is chosen.
            .Item("Fhyo5_1Kingaku37X") = NDec(fhyo5_2Kani.Item("Fhyo5_2Kingaku37X"))

            ' With 37DKbn on, the stored 37D is kept even if the chosen formula changes.
            If Not NBool(.Item("Fhyo5_1Kingaku37DKbn")) Then
                ' 37D follows the formula chosen on column F, not the largest D row. A code
                ' outside 20 to 36 matches no Case and leaves 37D as it was after the reset.
                Select Case NStr(.Item("Fhyo5_1Keisanshiki37F"))
                    Case "20"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku20D"))
                    Case "21"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku21D"))
                    Case "22"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku22D"))
                    Case "23"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku23D"))
                    Case "24"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku24D"))
                    Case "25"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku25D"))
                    Case "26"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku26D"))
                    Case "27"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku27D"))
                    Case "28"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku28D"))
                    Case "29"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku29D"))
                    Case "30"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku30D"))
                    Case "31"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku31D"))
                    Case "32"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku32D"))
                    Case "33"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku33D"))
                    Case "34"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku34D"))
                    Case "35"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku35D"))
                    Case "36"
                        .Item("Fhyo5_1Kingaku37D") = NDec(.Item("Fhyo5_1Kingaku36D"))
                End Select
            End If

            ' With 37EKbn on, the stored 37E is kept, in the same way as 37D.
            If Not NBool(.Item("Fhyo5_1Kingaku37EKbn")) Then
                ' 37E follows the same formula chosen on column F, under the same rules as
                ' 37D.
                Select Case NStr(.Item("Fhyo5_1Keisanshiki37F"))
                    Case "20"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku20E"))
                    Case "21"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku21E"))
                    Case "22"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku22E"))
                    Case "23"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku23E"))
                    Case "24"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku24E"))
                    Case "25"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku25E"))
                    Case "26"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku26E"))
                    Case "27"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku27E"))
                    Case "28"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku28E"))
                    Case "29"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku29E"))
                    Case "30"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku30E"))
                    Case "31"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku31E"))
                    Case "32"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku32E"))
                    Case "33"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku33E"))
                    Case "34"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku34E"))
                    Case "35"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku35E"))
                    Case "36"
                        .Item("Fhyo5_1Kingaku37E") = NDec(.Item("Fhyo5_1Kingaku36E"))
                End Select
            End If

            ' With wariaiF7, 37F is copied from the chosen row's F and is not summed from 37X,
            ' 37D and 37E. A code outside 20 to 36 leaves 37F at the zero set during the
            ' reset.
            If wariaiF7 Then
                ' Example with JigyobunruiKbn off: the formula is "20" and 20F is zero, so 37F
                ' becomes zero here. The plain-sum path would give 37X instead.
                Select Case NStr(.Item("Fhyo5_1Keisanshiki37F"))
                    Case "20"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku20F"))
                    Case "21"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku21F"))
                    Case "22"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku22F"))
                    Case "23"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku23F"))
                    Case "24"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku24F"))
                    Case "25"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku25F"))
                    Case "26"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku26F"))
                    Case "27"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku27F"))
                    Case "28"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku28F"))
                    Case "29"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku29F"))
                    Case "30"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku30F"))
                    Case "31"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku31F"))
                    Case "32"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku32F"))
                    Case "33"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku33F"))
                    Case "34"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku34F"))
                    Case "35"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku35F"))
                    Case "36"
                        .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku36F"))
                End Select
            Else
                ' Without wariaiF7, 37F is the sum of 37X, 37D and 37E, so 37D or 37E values
                ' kept by their flags flow into it.
                .Item("Fhyo5_1Kingaku37F") = NDec(.Item("Fhyo5_1Kingaku37X")) _
                                                           + NDec(.Item("Fhyo5_1Kingaku37D")) _
                                                           + NDec(.Item("Fhyo5_1Kingaku37E"))
            End If

            ' 特例適用項目の設定(特例適用前チェックで使用)
            If IsNothing(.Item("Fhyo5_1Keisanshiki37F")) _
               OrElse IsDBNull(.Item("Fhyo5_1Keisanshiki37F")) _
               OrElse NStr(.Item("Fhyo5_1Keisanshiki37F")).Equals("20") Then
                ' Only formula 20, or no formula at all, marks the special rule as not
                ' applied; any of rows 21 to 36 marks it as applied. Both flags go to the
                ' return row chosen by ShinkokushoYoshikiKbn at the top.
                shinkokushoKani.Item("TokureitekiyoYuko") = False
                ' The two flags are always written as opposites, so exactly one of them is True on
                ' the chosen return row.
                shinkokushoKani.Item("TokureitekiyoMuko") = True
            Else
                shinkokushoKani.Item("TokureitekiyoYuko") = True
                shinkokushoKani.Item("TokureitekiyoMuko") = False
            End If
        End With

        '上限チェック
        ds = DatasetLimitCheck(ds, "T_Shz10PerFhyo5_1Kani", 99999999999999D, -99999999999999D)

        ' These ratio columns get the narrower range of ±999.9 after the table-wide range of
        ' ±99,999,999,999,999. The row is looked up again through ds because the calls above
        ' may have replaced ds.
        With ds.Tables("T_Shz10PerFhyo5_1Kani").Rows(0)
            ' LimitCheck receives the stored object, and its result is written back to the same
            ' column. The range is symmetric around zero.
            .Item("Fhyo5_1Kingaku7FWariai") = LimitCheck(.Item("Fhyo5_1Kingaku7FWariai"), 999.9D, -999.9D)
            .Item("Fhyo5_1Kingaku8FWariai") = LimitCheck(.Item("Fhyo5_1Kingaku8FWariai"), 999.9D, -999.9D)
            .Item("Fhyo5_1Kingaku9FWariai") = LimitCheck(.Item("Fhyo5_1Kingaku9FWariai"), 999.9D, -999.9D)
            .Item("Fhyo5_1Kingaku10FWariai") = LimitCheck(.Item("Fhyo5_1Kingaku10FWariai"), 999.9D, -999.9D)
            .Item("Fhyo5_1Kingaku11FWariai") = LimitCheck(.Item("Fhyo5_1Kingaku11FWariai"), 999.9D, -999.9D)
            .Item("Fhyo5_1Kingaku12FWariai") = LimitCheck(.Item("Fhyo5_1Kingaku12FWariai"), 999.9D, -999.9D)
        End With

        ' The DataSet returned is ds as last reassigned. This can be the object returned by
        ' ShiireZeiCalcSub_F51_10P or DatasetLimitCheck rather than the one passed in.
        Return ds
    End Function

End Class
