' Converts consumption tax return data between two form layouts held in the shared result dataset
' dataResultDs, as part of bulk style conversion. One routine copies the item-1 schedule from the
' form-2 table's first row onto the existing first row of the form-8 table. For items 1 and 5 it
' chooses between two sets of source columns. The other routine builds a fresh form-2 business-tax
' row from the form-8 business-tax row, then swaps that row into the form-2 table. Both routines
' read row 0 of their source tables, so those rows must already be loaded before either is called.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "一括様式変換用"

    ''' <summary>
    ''' 第２号様式２・３面１項に入力されているデータを第８号様式１項に設定します。
    ''' </summary>
    ''' <param name="beforeTokuKazeiShiireYoshikiSelectKbn">特定課税仕入様式選択区分(防止処理後)</param>
    Private Sub Set8PerFhyo1DataFromV272Fuhyo1(ByVal beforeTokuKazeiShiireYoshikiSelectKbn As String)
        ' Writes into the form-8 row that is already present rather than adding a new one, so both
        ' tables must hold a row at index 0 or the indexer throws. Unlike the business-tax
        ' routine, this one stamps no last-update user.
        Dim outData As Shz8perFhyo1IppanData.T_Shz8perFhyo1IppanRow

        '第２号様式２・３面１項行の取得
        Dim r As ShzV272Fhyo1IppanData.T_ShzV272Fhyo1IppanRow = Me.dataResultDs.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0)

        '第８号様式１項行の取得
        outData = Me.dataResultDs.Shz8perFhyo1Ippan.T_Shz8perFhyo1Ippan(0)

        ' The ID columns NJimushoID and NNaibuID are copied first, so the target row keeps the
        ' same keys as its source row.
        outData.NJimushoID = r.NJimushoID
        outData.NNaibuID = r.NNaibuID

        ' Equals is called on the argument itself, so a Nothing value throws here. Only the exact
        ' string "1" selects the _1 columns, and any other value falls through to the plain
        ' columns.
        If beforeTokuKazeiShiireYoshikiSelectKbn.Equals("1") Then
            ' With the value "1", items 1 and 5 come from the source's _1 variant columns (1_1A to
            ' 1_1D and 5_1A to 5_1D). Item 1's D column and all of item 5 have no Kbn companion to
            ' copy.
            outData.NFhyo1Kingaku1A = r.NFhyo1Kingaku1_1A
            outData.NFhyo1Kingaku1AKbn = r.NFhyo1Kingaku1_1AKbn
            outData.NFhyo1Kingaku1B = r.NFhyo1Kingaku1_1B
            outData.NFhyo1Kingaku1BKbn = r.NFhyo1Kingaku1_1BKbn
            outData.NFhyo1Kingaku1C = r.NFhyo1Kingaku1_1C
            outData.NFhyo1Kingaku1CKbn = r.NFhyo1Kingaku1_1CKbn
            outData.NFhyo1Kingaku1D = r.NFhyo1Kingaku1_1D
            outData.NFhyo1Kingaku5A = r.NFhyo1Kingaku5_1A
            outData.NFhyo1Kingaku5B = r.NFhyo1Kingaku5_1B
            outData.NFhyo1Kingaku5C = r.NFhyo1Kingaku5_1C
            outData.NFhyo1Kingaku5D = r.NFhyo1Kingaku5_1D
        Else
            ' Otherwise the same target columns are filled from the plain item-1 and item-5
            ' columns, so the target layout is identical in both branches and only the source
            ' differs.
            outData.NFhyo1Kingaku1A = r.NFhyo1Kingaku1A
            outData.NFhyo1Kingaku1AKbn = r.NFhyo1Kingaku1AKbn
            outData.NFhyo1Kingaku1B = r.NFhyo1Kingaku1B
            outData.NFhyo1Kingaku1BKbn = r.NFhyo1Kingaku1BKbn
            outData.NFhyo1Kingaku1C = r.NFhyo1Kingaku1C
            outData.NFhyo1Kingaku1CKbn = r.NFhyo1Kingaku1CKbn
            outData.NFhyo1Kingaku1D = r.NFhyo1Kingaku1D
            outData.NFhyo1Kingaku5A = r.NFhyo1Kingaku5A
            outData.NFhyo1Kingaku5B = r.NFhyo1Kingaku5B
            outData.NFhyo1Kingaku5C = r.NFhyo1Kingaku5C
            outData.NFhyo1Kingaku5D = r.NFhyo1Kingaku5D
        End If

        ' Items 2 to 4 and 6 to 16 do not depend on the selection and are copied column for
        ' column. Among them, only items 2, 3, 4, 11 and 12 carry Kbn columns.
        outData.NFhyo1Kingaku2A = r.NFhyo1Kingaku2A
        outData.NFhyo1Kingaku2AKbn = r.NFhyo1Kingaku2AKbn
        outData.NFhyo1Kingaku2B = r.NFhyo1Kingaku2B
        outData.NFhyo1Kingaku2BKbn = r.NFhyo1Kingaku2BKbn
        outData.NFhyo1Kingaku2C = r.NFhyo1Kingaku2C
        outData.NFhyo1Kingaku2CKbn = r.NFhyo1Kingaku2CKbn
        outData.NFhyo1Kingaku2D = r.NFhyo1Kingaku2D
        outData.NFhyo1Kingaku3A = r.NFhyo1Kingaku3A
        outData.NFhyo1Kingaku3AKbn = r.NFhyo1Kingaku3AKbn
        outData.NFhyo1Kingaku3B = r.NFhyo1Kingaku3B
        outData.NFhyo1Kingaku3BKbn = r.NFhyo1Kingaku3BKbn
        outData.NFhyo1Kingaku3C = r.NFhyo1Kingaku3C
        outData.NFhyo1Kingaku3CKbn = r.NFhyo1Kingaku3CKbn
        outData.NFhyo1Kingaku3D = r.NFhyo1Kingaku3D
        outData.NFhyo1Kingaku4A = r.NFhyo1Kingaku4A
        outData.NFhyo1Kingaku4AKbn = r.NFhyo1Kingaku4AKbn
        outData.NFhyo1Kingaku4B = r.NFhyo1Kingaku4B
        outData.NFhyo1Kingaku4BKbn = r.NFhyo1Kingaku4BKbn
        outData.NFhyo1Kingaku4C = r.NFhyo1Kingaku4C
        outData.NFhyo1Kingaku4CKbn = r.NFhyo1Kingaku4CKbn
        outData.NFhyo1Kingaku4D = r.NFhyo1Kingaku4D
        outData.NFhyo1Kingaku6A = r.NFhyo1Kingaku6A
        outData.NFhyo1Kingaku6B = r.NFhyo1Kingaku6B
        outData.NFhyo1Kingaku6C = r.NFhyo1Kingaku6C
        outData.NFhyo1Kingaku6D = r.NFhyo1Kingaku6D
        outData.NFhyo1Kingaku7A = r.NFhyo1Kingaku7A
        outData.NFhyo1Kingaku7B = r.NFhyo1Kingaku7B
        outData.NFhyo1Kingaku7C = r.NFhyo1Kingaku7C
        outData.NFhyo1Kingaku7D = r.NFhyo1Kingaku7D
        outData.NFhyo1Kingaku8A = r.NFhyo1Kingaku8A
        outData.NFhyo1Kingaku8B = r.NFhyo1Kingaku8B
        outData.NFhyo1Kingaku8C = r.NFhyo1Kingaku8C
        outData.NFhyo1Kingaku8D = r.NFhyo1Kingaku8D
        outData.NFhyo1Kingaku9A = r.NFhyo1Kingaku9A
        outData.NFhyo1Kingaku9B = r.NFhyo1Kingaku9B
        outData.NFhyo1Kingaku9C = r.NFhyo1Kingaku9C
        outData.NFhyo1Kingaku9D = r.NFhyo1Kingaku9D
        ' From here the items have fewer columns. Items 10, 13 and 16 have only D, and items 11,
        ' 12, 14 and 15 have only B to D, so only those columns are copied.
        outData.NFhyo1Kingaku10D = r.NFhyo1Kingaku10D
        outData.NFhyo1Kingaku11B = r.NFhyo1Kingaku11B
        outData.NFhyo1Kingaku11BKbn = r.NFhyo1Kingaku11BKbn
        outData.NFhyo1Kingaku11C = r.NFhyo1Kingaku11C
        outData.NFhyo1Kingaku11CKbn = r.NFhyo1Kingaku11CKbn
        outData.NFhyo1Kingaku11D = r.NFhyo1Kingaku11D
        outData.NFhyo1Kingaku12B = r.NFhyo1Kingaku12B
        outData.NFhyo1Kingaku12BKbn = r.NFhyo1Kingaku12BKbn
        outData.NFhyo1Kingaku12C = r.NFhyo1Kingaku12C
        outData.NFhyo1Kingaku12CKbn = r.NFhyo1Kingaku12CKbn
        outData.NFhyo1Kingaku12D = r.NFhyo1Kingaku12D
        outData.NFhyo1Kingaku13D = r.NFhyo1Kingaku13D
        outData.NFhyo1Kingaku14B = r.NFhyo1Kingaku14B
        outData.NFhyo1Kingaku14C = r.NFhyo1Kingaku14C
        outData.NFhyo1Kingaku14D = r.NFhyo1Kingaku14D
        outData.NFhyo1Kingaku15B = r.NFhyo1Kingaku15B
        outData.NFhyo1Kingaku15C = r.NFhyo1Kingaku15C
        outData.NFhyo1Kingaku15D = r.NFhyo1Kingaku15D
        outData.NFhyo1Kingaku16D = r.NFhyo1Kingaku16D

    End Sub

    ''' <summary>
    ''' 第８号様式事業所得税集計表に入力されているデータを第２号様式４面事業所得税に設定します。
    ''' </summary>
    ''' <param name="usercontext"></param>
    Private Sub SetV272JigyoKazeiDataFrom8PerJigyoKazei(ByVal usercontext As UserContextData)

        ' The target is a new, detached row from the form-2 table. It joins the table only at the
        ' Add call at the end, after any old first row has been removed.
        Dim outData As ShzV272JigyoKazeiData.T_ShzV272JigyoKazeiRow
        Dim r As Shz8perJigyoKazeiData.T_Shz8perJigyoKazeiRow

        'データの取得
        r = Me.dataResultDs.Shz8perJigyoKazei.T_Shz8perJigyoKazei(0)

        'データの設定
        outData = Me.dataResultDs.ShzV272JigyoKazei.T_ShzV272JigyoKazei.NewT_ShzV272JigyoKazeiRow
        With r
            outData.NJimushoID = .NJimushoID
            outData.NNaibuID = .NNaibuID
            ' Inside the With block, dotted names read the form-8 source row. Column A is the sum
            ' of the source's B and E columns, read through the accessors without the N prefix;
            ' for example, B 1000 and E 200 give A 1200. Column B is copied through the N-prefixed
            ' accessor.
            outData.NJigyoKazei1A = .JigyoKazei1B + .JigyoKazei1E
            outData.NJigyoKazei1B = .NJigyoKazei1B
            ' Column C of each summed item is set to null rather than copied. The same pattern
            ' repeats for items 3, 8, 9, 11 to 14, 19 to 21, 23 and 25 to 31.
            outData.SetJigyoKazei1CNull()
            outData.NJigyoKazei2A = .NJigyoKazei2A
            outData.NJigyoKazei3A = .JigyoKazei3B + .JigyoKazei3E
            outData.NJigyoKazei3B = .NJigyoKazei3B
            outData.SetJigyoKazei3CNull()
            '割賦37%
            outData.SetJigyoKazei4ANull()

            ' Items 2, 5, 15, 18, 22 and 24 take A straight from the source's A column instead of
            ' a sum.
            outData.NJigyoKazei5A = .NJigyoKazei5A
            '割賦24%
            outData.SetJigyoKazei6ANull()
            '割賦31.5%
            outData.SetJigyoKazei7ANull()

            outData.NJigyoKazei8A = .JigyoKazei8B + .JigyoKazei8E
            outData.NJigyoKazei8B = .NJigyoKazei8B
            outData.SetJigyoKazei8CNull()
            outData.NJigyoKazei9A = .JigyoKazei9B + .JigyoKazei9E
            outData.NJigyoKazei9B = .NJigyoKazei9B
            outData.SetJigyoKazei9CNull()
            ' Item 10 takes A from the source's E column alone and writes no B column. Items 16
            ' and 17 follow the same rule.
            outData.NJigyoKazei10A = .NJigyoKazei10E
            outData.SetJigyoKazei10CNull()
            outData.NJigyoKazei11A = .JigyoKazei11B + .JigyoKazei11E
            outData.NJigyoKazei11B = .NJigyoKazei11B
            outData.SetJigyoKazei11CNull()
            outData.NJigyoKazei12A = .JigyoKazei12B + .JigyoKazei12E
            outData.NJigyoKazei12B = .NJigyoKazei12B
            outData.SetJigyoKazei12CNull()
            outData.NJigyoKazei13A = .JigyoKazei13B + .JigyoKazei13E
            outData.NJigyoKazei13B = .NJigyoKazei13B
            outData.SetJigyoKazei13CNull()
            outData.NJigyoKazei14A = .JigyoKazei14B + .JigyoKazei14E
            outData.NJigyoKazei14B = .NJigyoKazei14B
            outData.SetJigyoKazei14CNull()

            ' For the A-only items 15, 18, 22 and 24, column B is cleared to null instead of C.
            outData.NJigyoKazei15A = .NJigyoKazei15A
            outData.SetJigyoKazei15BNull()

            outData.NJigyoKazei16A = .NJigyoKazei16E
            outData.SetJigyoKazei16CNull()

            outData.NJigyoKazei17A = .NJigyoKazei17E
            outData.SetJigyoKazei17CNull()

            outData.NJigyoKazei18A = .NJigyoKazei18A
            outData.SetJigyoKazei18BNull()

            outData.NJigyoKazei19A = .JigyoKazei19B + .JigyoKazei19E
            outData.NJigyoKazei19B = .NJigyoKazei19B
            outData.SetJigyoKazei19CNull()
            outData.NJigyoKazei20A = .JigyoKazei20B + .JigyoKazei20E
            outData.NJigyoKazei20B = .NJigyoKazei20B
            outData.SetJigyoKazei20CNull()
            outData.NJigyoKazei21A = .JigyoKazei21B + .JigyoKazei21E
            outData.NJigyoKazei21B = .NJigyoKazei21B
            outData.SetJigyoKazei21CNull()

            outData.NJigyoKazei22A = .NJigyoKazei22A
            outData.SetJigyoKazei22BNull()

            outData.NJigyoKazei23A = .JigyoKazei23B + .JigyoKazei23E
            outData.NJigyoKazei23B = .NJigyoKazei23B
            outData.SetJigyoKazei23CNull()

            outData.NJigyoKazei24A = .NJigyoKazei24A
            outData.SetJigyoKazei24BNull()

            ' For items 25 to 30, the free-text item name is carried over along with the amounts,
            ' so user-named rows keep their labels.
            outData.NJigyoKazeiName25 = .NJigyoKazeiName25
            outData.NJigyoKazei25A = .JigyoKazei25B + .JigyoKazei25E
            outData.NJigyoKazei25B = .NJigyoKazei25B
            outData.SetJigyoKazei25CNull()

            outData.NJigyoKazeiName26 = .NJigyoKazeiName26
            outData.NJigyoKazei26A = .JigyoKazei26B + .JigyoKazei26E
            outData.NJigyoKazei26B = .NJigyoKazei26B
            outData.SetJigyoKazei26CNull()

            outData.NJigyoKazeiName27 = .NJigyoKazeiName27
            outData.NJigyoKazei27A = .JigyoKazei27B + .JigyoKazei27E
            outData.NJigyoKazei27B = .NJigyoKazei27B
            outData.SetJigyoKazei27CNull()

            outData.NJigyoKazeiName28 = .NJigyoKazeiName28
            outData.NJigyoKazei28A = .JigyoKazei28B + .JigyoKazei28E
            outData.NJigyoKazei28B = .NJigyoKazei28B
            outData.SetJigyoKazei28CNull()

            outData.NJigyoKazeiName29 = .NJigyoKazeiName29
            outData.NJigyoKazei29A = .JigyoKazei29B + .JigyoKazei29E
            outData.NJigyoKazei29B = .NJigyoKazei29B
            outData.SetJigyoKazei29CNull()

            outData.NJigyoKazeiName30 = .NJigyoKazeiName30
            outData.NJigyoKazei30A = .JigyoKazei30B + .JigyoKazei30E
            outData.NJigyoKazei30B = .NJigyoKazei30B
            outData.SetJigyoKazei30CNull()

            outData.NJigyoKazei31A = .JigyoKazei31B + .JigyoKazei31E
            outData.NJigyoKazei31B = .NJigyoKazei31B
            outData.SetJigyoKazei31CNull()
            ' Item 32 is cleared in all three columns and item 33 in column A. Nothing from the
            ' source is written to them.
            outData.SetJigyoKazei32ANull()
            outData.SetJigyoKazei32BNull()
            outData.SetJigyoKazei32CNull()
            outData.SetJigyoKazei33ANull()

            ' The update user comes from the caller's context, so usercontext and its User must be
            ' set. This is the only use of the parameter.
            outData.NLastUpdateUserID = usercontext.User.UserID

        End With

        '第２号様式データの置き換え
        If Me.dataResultDs.ShzV272JigyoKazei.T_ShzV272JigyoKazei.Rows.Count > 0 Then Me.dataResultDs.ShzV272JigyoKazei.T_ShzV272JigyoKazei.Rows.RemoveAt(0)
        ' The RemoveAt just above is skipped if the form-2 table is empty. The new row is appended at
        ' the end, so if other rows remain it no longer sits at index 0.
        Me.dataResultDs.ShzV272JigyoKazei.T_ShzV272JigyoKazei.AddT_ShzV272JigyoKazeiRow(outData)

    End Sub

#End Region

End Class
