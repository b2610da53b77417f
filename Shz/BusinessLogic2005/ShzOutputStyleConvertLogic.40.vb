' Copies one row of tax-summary raw data between pairs of typed tables held in dataResultDs. One
' pair is the agricultural taxation tables (8-per and 10-per) and the other is the real-estate
' taxation tables (V272 and 10-per), with one method for each direction. Each method reads row 0
' of the source table and creates a fresh row in the target table. It pairs each target column
' with a source column, or with String.Empty when there is none, and passes both rows, the map and
' the current user's ID to CopyRowData. It then puts the new row in place of the target's first
' row and calls AcceptChanges. Each forward map and its reverse mirror each other, so a value
' moved one column over in one direction is moved back in the other.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Common.Data.ReportData

Partial Public Class ShzOutputStyleConvertLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "固定資産税転記先テーブル作成"

#Region "10号様式の2生データ作成時"

#Region "農業課税総括"


    ''' <summary>
    ''' 8号用生データから10号用生データへの転記
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks></remarks>
    Private Sub Set10PerKazeiNogyoDataFrom8PerNogyoKazei(ByVal usercontext As Framework.Data.UserContextData)

        ' Only row 0 of the 8-per table is read, and the typed indexer throws if that table has no
        ' rows. The 8-per data must therefore already be in dataResultDs before this runs.
        Dim dest8Row As Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow = dataResultDs.Shz8perNogyoKazei.T_Shz8perNogyoKazei(0)
        Dim dest10DataTable As Shz10PerKazeiNogyoData.T_Shz10PerKazeiNogyoDataTable = dataResultDs.Shz10PerKazeiNogyo.T_Shz10PerKazeiNogyo
        ' The new row takes the table's schema and column defaults but stays detached until
        ' AddT_Shz10PerKazeiNogyoRow below. Because of this, the old row is still in the table
        ' while CopyRowData runs.
        Dim dest10Row As Shz10PerKazeiNogyoData.T_Shz10PerKazeiNogyoRow = dest10DataTable.NewT_Shz10PerKazeiNogyoRow()

        ' Each key is a column of the new 10-per row and each value is the 8-per column it is read
        ' from. String.Empty means the key has no source column. Dictionary.Add throws on a
        ' duplicate key, so a target column may be listed only once. A column left out of the list
        ' is simply not part of the map.
        Dim al10PerFields As New Dictionary(Of String, String)
        al10PerFields.Add("JimushoID", "JimushoID")
        al10PerFields.Add("NaibuID", "NaibuID")
        '※51年水田利子削除
        al10PerFields.Add("NogyoKazei1A", "NogyoKazei1A")
        al10PerFields.Add("NogyoKazei1B", "NogyoKazei1B")
        al10PerFields.Add("NogyoKazei1C", "NogyoKazei1C")
        ' This is the shift repeated in most lettered groups below: 10-per D is read from 8-per E,
        ' while 10-per E and F get no source. Example: an 8-per row with 1D=100 and 1E=250 gives
        ' 10-per 1D=250. The 100 in 8-per 1D is not read by any entry of this map.
        al10PerFields.Add("NogyoKazei1D", "NogyoKazei1E")
        al10PerFields.Add("NogyoKazei1E", String.Empty)
        al10PerFields.Add("NogyoKazei1F", String.Empty)
        '※51年ソバいも畑ブドウ桑園
        '＊2行分詰める処理
        'KAJI
        al10PerFields.Add("NogyoKazei2KajiA", "NogyoKazei2KajiA")
        ' No 2KajiB key exists in this map or in the reverse one, so a B value in this group is
        ' carried in neither direction.
        al10PerFields.Add("NogyoKazei2KajiC", "NogyoKazei2KajiC")
        al10PerFields.Add("NogyoKazei2KajiD", "NogyoKazei2KajiE")
        '※51年雑種地
        al10PerFields.Add("NogyoKazei2KajiE", String.Empty)
        al10PerFields.Add("NogyoKazei2KajiF", String.Empty)
        'JIGYO
        al10PerFields.Add("NogyoKazei2JigyoA", "NogyoKazei2JigyoA")
        al10PerFields.Add("NogyoKazei2JigyoB", "NogyoKazei2JigyoB")
        al10PerFields.Add("NogyoKazei2JigyoC", "NogyoKazei2JigyoC")
        al10PerFields.Add("NogyoKazei2JigyoD", "NogyoKazei2JigyoE")
        '※51年原野
        al10PerFields.Add("NogyoKazei2JigyoE", String.Empty)
        al10PerFields.Add("NogyoKazei2JigyoF", String.Empty)

        '※51年不動産収入
        '＊2行分詰める
        'KIN
        al10PerFields.Add("NogyoKazei3A", "NogyoKazei3A")
        al10PerFields.Add("NogyoKazei3B", "NogyoKazei3B")
        al10PerFields.Add("NogyoKazei3C", "NogyoKazei3C")
        al10PerFields.Add("NogyoKazei3D", "NogyoKazei3E")
        al10PerFields.Add("NogyoKazei3E", String.Empty)
        al10PerFields.Add("NogyoKazei3F", String.Empty)
        'MIKOMI
        al10PerFields.Add("NogyoKazeiMiseiC", "NogyoKazeiMiseiC")
        al10PerFields.Add("NogyoKazeiMiseiD", "NogyoKazeiMiseiE")
        al10PerFields.Add("NogyoKazeiMiseiE", String.Empty)
        al10PerFields.Add("NogyoKazeiMiseiF", String.Empty)

        '※51年配当所得

        '4.15A-F
        al10PerFields.Add("NogyoKazei4A", "NogyoKazei4A")
        al10PerFields.Add("NogyoKazei4B", "NogyoKazei4B")
        al10PerFields.Add("NogyoKazei4C", "NogyoKazei4C")
        al10PerFields.Add("NogyoKazei4D", "NogyoKazei4E")
        al10PerFields.Add("NogyoKazei4E", String.Empty)
        al10PerFields.Add("NogyoKazei4F", String.Empty)

        '5.34A-D
        al10PerFields.Add("NogyoKazei5A", "NogyoKazei5A")
        '5.38A-D
        al10PerFields.Add("NogyoKazei6A", "NogyoKazei6A")
        '7.39A-F
        al10PerFields.Add("NogyoKazei7A", "NogyoKazei7A")
        '8.44A-F
        al10PerFields.Add("NogyoKazei8A", "NogyoKazei8A")
        ' Groups 5, 6 and 7 above list only column A, copied under the same name with no shift.
        ' Group 8 goes back to the A–F pattern with D read from E.
        al10PerFields.Add("NogyoKazei8B", "NogyoKazei8B")
        al10PerFields.Add("NogyoKazei8C", "NogyoKazei8C")
        al10PerFields.Add("NogyoKazei8D", "NogyoKazei8E")
        '※951年一時所得
        al10PerFields.Add("NogyoKazei8E", String.Empty)
        al10PerFields.Add("NogyoKazei8F", String.Empty)
        '9.45F-J
        al10PerFields.Add("NogyoKazei9A", "NogyoKazei9A")
        al10PerFields.Add("NogyoKazei9B", "NogyoKazei9B")
        al10PerFields.Add("NogyoKazei9C", "NogyoKazei9C")
        al10PerFields.Add("NogyoKazei9D", "NogyoKazei9E")
        '※1051年山林所得
        al10PerFields.Add("NogyoKazei9E", String.Empty)
        al10PerFields.Add("NogyoKazei9F", String.Empty)
        '11.49A-F
        al10PerFields.Add("NogyoKazei10A", "NogyoKazei10A")
        al10PerFields.Add("NogyoKazei10B", "NogyoKazei10B")
        al10PerFields.Add("NogyoKazei10C", "NogyoKazei10C")
        al10PerFields.Add("NogyoKazei10D", "NogyoKazei10E")
        '※1252年分離譲渡所得
        al10PerFields.Add("NogyoKazei10E", String.Empty)
        al10PerFields.Add("NogyoKazei10F", String.Empty)
        '12.53A-F
        al10PerFields.Add("NogyoKazei11A", "NogyoKazei11A")
        al10PerFields.Add("NogyoKazei11B", "NogyoKazei11B")
        al10PerFields.Add("NogyoKazei11C", "NogyoKazei11C")
        al10PerFields.Add("NogyoKazei11D", "NogyoKazei11E")
        '※1352年分離譲渡所得
        al10PerFields.Add("NogyoKazei11E", String.Empty)
        al10PerFields.Add("NogyoKazei11F", String.Empty)

        '15.59A-E
        al10PerFields.Add("NogyoKazei12A", "NogyoKazei12A")
        al10PerFields.Add("NogyoKazei12B", "NogyoKazei12B")
        al10PerFields.Add("NogyoKazei12C", "NogyoKazei12C")
        al10PerFields.Add("NogyoKazei12D", "NogyoKazei12E")
        '※1551年短期譲渡所得
        al10PerFields.Add("NogyoKazei12E", String.Empty)
        al10PerFields.Add("NogyoKazei12F", String.Empty)
        '14.64A-E
        al10PerFields.Add("NogyoKazei13A", "NogyoKazei13A")
        ' Groups 13, 14, 15, 16 and 18 have no B key, so only A, C and the shifted D carry data.
        ' The reverse method leaves out the same B columns.
        al10PerFields.Add("NogyoKazei13C", "NogyoKazei13C")
        al10PerFields.Add("NogyoKazei13D", "NogyoKazei13E")
        '※1052年短期譲渡所得
        al10PerFields.Add("NogyoKazei13E", String.Empty)
        al10PerFields.Add("NogyoKazei13F", String.Empty)
        '16.65A-E
        al10PerFields.Add("NogyoKazei14A", "NogyoKazei14A")
        al10PerFields.Add("NogyoKazei14C", "NogyoKazei14C")
        al10PerFields.Add("NogyoKazei14D", "NogyoKazei14E")
        '※1053年短期譲渡所得
        al10PerFields.Add("NogyoKazei14E", String.Empty)
        al10PerFields.Add("NogyoKazei14F", String.Empty)
        '17.66A-C
        al10PerFields.Add("NogyoKazei15A", "NogyoKazei15A")
        al10PerFields.Add("NogyoKazei15C", "NogyoKazei15C")
        al10PerFields.Add("NogyoKazei15D", "NogyoKazei15E")
        '※1054年山林所得撤廃
        '※172-4
        al10PerFields.Add("NogyoKazei15E", String.Empty)
        al10PerFields.Add("NogyoKazei15F", String.Empty)

        '18.67A-C
        al10PerFields.Add("NogyoKazei16A", "NogyoKazei16A")
        al10PerFields.Add("NogyoKazei16C", "NogyoKazei16C")
        al10PerFields.Add("NogyoKazei16D", "NogyoKazei16E")
        '※1755年短期譲渡所得
        al10PerFields.Add("NogyoKazei16E", String.Empty)
        al10PerFields.Add("NogyoKazei16F", String.Empty)
        '19.68A-E
        al10PerFields.Add("NogyoKazei17A", "NogyoKazei17A")
        al10PerFields.Add("NogyoKazei17B", "NogyoKazei17B")
        al10PerFields.Add("NogyoKazei17C", "NogyoKazei17C")
        al10PerFields.Add("NogyoKazei17D", "NogyoKazei17E")
        '※1856年短期譲渡所得
        al10PerFields.Add("NogyoKazei17E", String.Empty)
        al10PerFields.Add("NogyoKazei17F", String.Empty)
        '20.69A-C
        al10PerFields.Add("NogyoKazei18A", "NogyoKazei18A")
        al10PerFields.Add("NogyoKazei18C", "NogyoKazei18C")
        al10PerFields.Add("NogyoKazei18D", "NogyoKazei18E")
        '※1957年短期譲渡所得
        al10PerFields.Add("NogyoKazei18E", String.Empty)
        al10PerFields.Add("NogyoKazei18F", String.Empty)

        '21.70A-B
        al10PerFields.Add("NogyoKazei19A", "NogyoKazei19A")

        ' Groups 19 and 20 have only A and B, copied unchanged. The same holds for 23 and 26
        ' further down, which have no C–F columns to shift.
        al10PerFields.Add("NogyoKazei19B", "NogyoKazei19B")
        'KYUYO
        '<-18
        al10PerFields.Add("NogyoKazei20A", "NogyoKazei20A")
        al10PerFields.Add("NogyoKazei20B", "NogyoKazei20B")
        'noukazeiA
        al10PerFields.Add("NogyoKazei21A", "NogyoKazei21A")
        al10PerFields.Add("NogyoKazei21B", "NogyoKazei21B")

        'NOUKAZEI
        '＊3行分詰める処理
        '※52年合計欄
        al10PerFields.Add("NogyoKazei21C", "NogyoKazei21C")
        al10PerFields.Add("NogyoKazei21D", "NogyoKazei21E")
        '※1752年非該当
        al10PerFields.Add("NogyoKazei21E", String.Empty)
        al10PerFields.Add("NogyoKazei21F", String.Empty)
        al10PerFields.Add("NogyoKazei22A", "NogyoKazei22A")
        al10PerFields.Add("NogyoKazei22B", "NogyoKazei22B")
        al10PerFields.Add("NogyoKazei22C", "NogyoKazei22C")
        al10PerFields.Add("NogyoKazei22D", "NogyoKazei22E")
        '※1852年非該当
        al10PerFields.Add("NogyoKazei22E", String.Empty)
        al10PerFields.Add("NogyoKazei22F", String.Empty)
        '23.85A-B
        al10PerFields.Add("NogyoKazei23A", "NogyoKazei23A")
        al10PerFields.Add("NogyoKazei23B", "NogyoKazei23B")
        'NOUKAZEI
        '24.86A-C
        al10PerFields.Add("NogyoKazei24A", "NogyoKazei24A")
        al10PerFields.Add("NogyoKazei24B", "NogyoKazei24B")
        al10PerFields.Add("NogyoKazei24C", "NogyoKazei24C")
        al10PerFields.Add("NogyoKazei24D", "NogyoKazei24E")
        '※2053年当期発生
        al10PerFields.Add("NogyoKazei24E", String.Empty)
        al10PerFields.Add("NogyoKazei24F", String.Empty)

        '25.87A-C
        al10PerFields.Add("NogyoKazei25A", "NogyoKazei25A")
        al10PerFields.Add("NogyoKazei25B", "NogyoKazei25B")
        al10PerFields.Add("NogyoKazei25C", "NogyoKazei25C")
        al10PerFields.Add("NogyoKazei25D", "NogyoKazei25E")
        '※2154年当期発生
        al10PerFields.Add("NogyoKazei25E", String.Empty)
        al10PerFields.Add("NogyoKazei25F", String.Empty)

        '26.88A-B
        al10PerFields.Add("NogyoKazei26A", "NogyoKazei26A")
        al10PerFields.Add("NogyoKazei26B", "NogyoKazei26B")
        '27.89A-F
        al10PerFields.Add("NogyoKazeiName27", "NogyoKazeiName27")
        al10PerFields.Add("NogyoKazei27A", "NogyoKazei27A")
        al10PerFields.Add("NogyoKazei27B", "NogyoKazei27B")
        al10PerFields.Add("NogyoKazei27C", "NogyoKazei27C")
        al10PerFields.Add("NogyoKazei27D", "NogyoKazei27E")
        '※26名称55年
        al10PerFields.Add("NogyoKazei27E", String.Empty)
        al10PerFields.Add("NogyoKazei27F", String.Empty)
        '28.90A-F
        al10PerFields.Add("NogyoKazeiName28", "NogyoKazeiName28")
        al10PerFields.Add("NogyoKazei28A", "NogyoKazei28A")
        al10PerFields.Add("NogyoKazei28B", "NogyoKazei28B")
        al10PerFields.Add("NogyoKazei28C", "NogyoKazei28C")
        al10PerFields.Add("NogyoKazei28D", "NogyoKazei28E")
        '※27名称55年
        al10PerFields.Add("NogyoKazei28E", String.Empty)
        al10PerFields.Add("NogyoKazei28F", String.Empty)
        '29.90A-F
        al10PerFields.Add("NogyoKazeiName29", "NogyoKazeiName29")
        al10PerFields.Add("NogyoKazei29A", "NogyoKazei29A")
        al10PerFields.Add("NogyoKazei29B", "NogyoKazei29B")
        al10PerFields.Add("NogyoKazei29C", "NogyoKazei29C")
        al10PerFields.Add("NogyoKazei29D", "NogyoKazei29E")
        '※28名称55年
        al10PerFields.Add("NogyoKazei29E", String.Empty)
        al10PerFields.Add("NogyoKazei29F", String.Empty)
        '30.90A-F
        al10PerFields.Add("NogyoKazei30A", "NogyoKazei30A")
        al10PerFields.Add("NogyoKazei30B", "NogyoKazei30B")
        al10PerFields.Add("NogyoKazei30C", "NogyoKazei30C")
        al10PerFields.Add("NogyoKazei30D", "NogyoKazei30E")
        '※29名称55年
        al10PerFields.Add("NogyoKazei30E", String.Empty)
        al10PerFields.Add("NogyoKazei30F", String.Empty)
        '31.90A-F
        al10PerFields.Add("NogyoKazei31A", "NogyoKazei31A")
        al10PerFields.Add("NogyoKazei31B", "NogyoKazei31B")
        al10PerFields.Add("NogyoKazei31C", "NogyoKazei31C")
        al10PerFields.Add("NogyoKazei31D", "NogyoKazei31E")
        '※30名称55年
        al10PerFields.Add("NogyoKazei31E", String.Empty)
        al10PerFields.Add("NogyoKazei31F", String.Empty)
        '32.91A
        al10PerFields.Add("NogyoKazei32A", "NogyoKazei32A")
        '33.92A
        al10PerFields.Add("NogyoKazei33A", "NogyoKazei33A")
        '34.93A
        al10PerFields.Add("NogyoKazei34A", "NogyoKazei34A")
        '35.94A
        al10PerFields.Add("NogyoKazei35A", "NogyoKazei35A")
        '36.95A
        al10PerFields.Add("NogyoKazei36A", "NogyoKazei36A")

        ' CopyRowData is given the new 10-per row first and the existing 8-per row second, and the
        ' map pairs them column by column. This is the only place the map is used.
        CopyRowData(dest10Row, dest8Row, al10PerFields, usercontext.User.UserID)

        ' Only the first existing row is removed. With the single-row table this code works on,
        ' the new row then becomes row 0, which is the row
        ' Set8PerNogyoKazeiDataFrom10PerKazeiNogyo reads back. Rows.RemoveAt takes the row out of
        ' the collection entirely instead of marking it Deleted.
        If dest10DataTable.Rows.Count > 0 Then
            dest10DataTable.Rows.RemoveAt(0)
        End If
        dest10DataTable.AddT_Shz10PerKazeiNogyoRow(dest10Row)
        ' After AcceptChanges the added row's RowState is Unchanged, so the table reports no
        ' pending changes once this method returns.
        dest10DataTable.AcceptChanges()


    End Sub

#End Region
#Region "農業課税総括"


    ''' <summary>
    ''' 8号用生データへの転記
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks></remarks>
    Private Sub Set8PerNogyoKazeiDataFrom10PerKazeiNogyo(ByVal usercontext As Framework.Data.UserContextData)

        ' This is the mirror of the method above. Only row 0 of the 10-per table is read, and the
        ' indexer throws if that table is empty.
        Dim dest10Row As Shz10PerKazeiNogyoData.T_Shz10PerKazeiNogyoRow = dataResultDs.Shz10PerKazeiNogyo.T_Shz10PerKazeiNogyo(0)
        Dim dest8DataTable As Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiDataTable = dataResultDs.Shz8perNogyoKazei.T_Shz8perNogyoKazei
        Dim dest8Row As Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow = dest8DataTable.NewT_Shz8perNogyoKazeiRow()

        ' Keys are 8-per columns and values are 10-per columns. Each shifted group undoes the
        ' forward shift, so 8-per E is read back from 10-per D and 8-per D gets no source.
        Dim al8PerFields As New Dictionary(Of String, String)
        al8PerFields.Add("JimushoID", "JimushoID")
        al8PerFields.Add("NaibuID", "NaibuID")
        ' This column is listed with no source. Its value is set to a literal after the copy
        ' instead of being read from the 10-per row.
        al8PerFields.Add("NogyoKazeiZeiTekiyoKbn", String.Empty)
        '※51年水田利子削除
        al8PerFields.Add("NogyoKazei1A", "NogyoKazei1A")
        al8PerFields.Add("NogyoKazei1B", "NogyoKazei1B")
        al8PerFields.Add("NogyoKazei1C", "NogyoKazei1C")
        '＊１行空いたため左詰め
        al8PerFields.Add("NogyoKazei1D", String.Empty)
        ' Round trip: 8-per 1E=250 goes to 10-per 1D=250 on the way forward and comes back here as
        ' 8-per 1E=250. Neither 10-per 1E nor 1F is read, so anything in them is lost on the way
        ' back.
        al8PerFields.Add("NogyoKazei1E", "NogyoKazei1D")
        '※51年ソバいも畑ブドウ桑園
        '＊2行分詰める処理
        'KAJI
        al8PerFields.Add("NogyoKazei2KajiA", "NogyoKazei2KajiA")
        ' 2KajiB is missing here, just as it is in the forward map. The group has only A, C and
        ' the D/E pair.
        al8PerFields.Add("NogyoKazei2KajiC", "NogyoKazei2KajiC")
        '＊2行分詰める処理
        al8PerFields.Add("NogyoKazei2KajiD", String.Empty)
        al8PerFields.Add("NogyoKazei2KajiE", "NogyoKazei2KajiD")
        'JIGYO
        al8PerFields.Add("NogyoKazei2JigyoA", "NogyoKazei2JigyoA")
        al8PerFields.Add("NogyoKazei2JigyoB", "NogyoKazei2JigyoB")
        al8PerFields.Add("NogyoKazei2JigyoC", "NogyoKazei2JigyoC")
        '＊2行分詰める
        al8PerFields.Add("NogyoKazei2JigyoD", String.Empty)
        al8PerFields.Add("NogyoKazei2JigyoE", "NogyoKazei2JigyoD")
        '※51年不動産収入
        '＊2行分詰める
        'KIN
        al8PerFields.Add("NogyoKazei3A", "NogyoKazei3A")
        al8PerFields.Add("NogyoKazei3B", "NogyoKazei3B")
        al8PerFields.Add("NogyoKazei3C", "NogyoKazei3C")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazei3D", String.Empty)
        al8PerFields.Add("NogyoKazei3E", "NogyoKazei3D")
        'MIKOMI
        al8PerFields.Add("NogyoKazeiMiseiC", "NogyoKazeiMiseiC")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazeiMiseiD", String.Empty)
        ' MIKOMI mirrors the forward map: C is copied straight across, and E is read back from
        ' 10-per D.
        al8PerFields.Add("NogyoKazeiMiseiE", "NogyoKazeiMiseiD")
        '※51年配当所得

        '4.15A-F
        al8PerFields.Add("NogyoKazei4A", "NogyoKazei4A")
        al8PerFields.Add("NogyoKazei4B", "NogyoKazei4B")
        al8PerFields.Add("NogyoKazei4C", "NogyoKazei4C")
        al8PerFields.Add("NogyoKazei4D", String.Empty)
        ' Example: 10-per 4D=80 gives 8-per 4E=80. 8-per 4D has no source column, and 10-per 4E
        ' and 4F are not read.
        al8PerFields.Add("NogyoKazei4E", "NogyoKazei4D")

        '5.34A-D
        al8PerFields.Add("NogyoKazei5A", "NogyoKazei5A")
        '5.38A-D
        al8PerFields.Add("NogyoKazei6A", "NogyoKazei6A")
        '7.39A-F
        al8PerFields.Add("NogyoKazei7A", "NogyoKazei7A")
        '8.44A-F
        al8PerFields.Add("NogyoKazei8A", "NogyoKazei8A")
        al8PerFields.Add("NogyoKazei8B", "NogyoKazei8B")
        al8PerFields.Add("NogyoKazei8C", "NogyoKazei8C")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazei8D", String.Empty)
        ' Groups 8 through 12 repeat the same D-to-E restore. Their A–C columns are copied
        ' unchanged.
        al8PerFields.Add("NogyoKazei8E", "NogyoKazei8D")
        '9.45F-J
        al8PerFields.Add("NogyoKazei9A", "NogyoKazei9A")
        al8PerFields.Add("NogyoKazei9B", "NogyoKazei9B")
        al8PerFields.Add("NogyoKazei9C", "NogyoKazei9C")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazei9D", String.Empty)
        al8PerFields.Add("NogyoKazei9E", "NogyoKazei9D")
        '11.49A-D　（出力様式が変わった際に1行不要になった項目を削除）
        al8PerFields.Add("NogyoKazei10A", "NogyoKazei10A")
        al8PerFields.Add("NogyoKazei10B", "NogyoKazei10B")
        al8PerFields.Add("NogyoKazei10C", "NogyoKazei10C")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazei10D", String.Empty)
        al8PerFields.Add("NogyoKazei10E", "NogyoKazei10D")
        '12.53A-F
        al8PerFields.Add("NogyoKazei11A", "NogyoKazei11A")
        al8PerFields.Add("NogyoKazei11B", "NogyoKazei11B")
        al8PerFields.Add("NogyoKazei11C", "NogyoKazei11C")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazei11D", String.Empty)
        al8PerFields.Add("NogyoKazei11E", "NogyoKazei11D")

        '15.59A-E
        al8PerFields.Add("NogyoKazei12A", "NogyoKazei12A")
        al8PerFields.Add("NogyoKazei12B", "NogyoKazei12B")
        al8PerFields.Add("NogyoKazei12C", "NogyoKazei12C")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazei12D", String.Empty)
        al8PerFields.Add("NogyoKazei12E", "NogyoKazei12D")

        '14.64A-E（出力様式が変わった際に1行不要になった項目を削除）
        al8PerFields.Add("NogyoKazei13A", "NogyoKazei13A")
        al8PerFields.Add("NogyoKazei13C", "NogyoKazei13C")
        '※1052年短期譲渡所得
        al8PerFields.Add("NogyoKazei13D", String.Empty)
        ' For groups 13 and 14, as in the forward map, there is no B entry. Only A, C and the
        ' restored E carry data.
        al8PerFields.Add("NogyoKazei13E", "NogyoKazei13D")

        '16.65A-E（出力様式が変わった際に1行不要になった項目を削除）
        al8PerFields.Add("NogyoKazei14A", "NogyoKazei14A")
        al8PerFields.Add("NogyoKazei14C", "NogyoKazei14C")
        '※1053年短期譲渡所得
        al8PerFields.Add("NogyoKazei14D", String.Empty)
        al8PerFields.Add("NogyoKazei14E", "NogyoKazei14D")

        '17.66A-C
        al8PerFields.Add("NogyoKazei15A", "NogyoKazei15A")
        al8PerFields.Add("NogyoKazei15C", "NogyoKazei15C")
        '※1054年山林所得撤廃
        '※172-4
        al8PerFields.Add("NogyoKazei15D", String.Empty)
        al8PerFields.Add("NogyoKazei15E", "NogyoKazei15D")

        '18.67A-C
        al8PerFields.Add("NogyoKazei16A", "NogyoKazei16A")
        al8PerFields.Add("NogyoKazei16C", "NogyoKazei16C")
        '※1755年短期譲渡所得
        al8PerFields.Add("NogyoKazei16D", String.Empty)
        al8PerFields.Add("NogyoKazei16E", "NogyoKazei16D")

        '19.68A-E
        al8PerFields.Add("NogyoKazei17A", "NogyoKazei17A")
        al8PerFields.Add("NogyoKazei17B", "NogyoKazei17B")
        al8PerFields.Add("NogyoKazei17C", "NogyoKazei17C")
        '※1856年短期譲渡所得
        al8PerFields.Add("NogyoKazei17D", String.Empty)
        al8PerFields.Add("NogyoKazei17E", "NogyoKazei17D")

        '20.69A-C
        al8PerFields.Add("NogyoKazei18A", "NogyoKazei18A")
        al8PerFields.Add("NogyoKazei18C", "NogyoKazei18C")
        '※1957年短期譲渡所得
        al8PerFields.Add("NogyoKazei18D", String.Empty)
        al8PerFields.Add("NogyoKazei18E", "NogyoKazei18D")

        '21.70A-B
        al8PerFields.Add("NogyoKazei19A", "NogyoKazei19A")

        ' Groups 19 and 20 pass A and B straight through with no shift, matching the forward map
        ' entry for entry.
        al8PerFields.Add("NogyoKazei19B", "NogyoKazei19B")
        'KYUYO
        '<-18
        al8PerFields.Add("NogyoKazei20A", "NogyoKazei20A")
        al8PerFields.Add("NogyoKazei20B", "NogyoKazei20B")

        'noukazeiA
        al8PerFields.Add("NogyoKazei21A", "NogyoKazei21A")
        al8PerFields.Add("NogyoKazei21B", "NogyoKazei21B")
        al8PerFields.Add("NogyoKazei21C", "NogyoKazei21C")
        '※1752年非該当
        al8PerFields.Add("NogyoKazei21D", String.Empty)
        al8PerFields.Add("NogyoKazei21E", "NogyoKazei21D")
        al8PerFields.Add("NogyoKazei22A", "NogyoKazei22A")
        al8PerFields.Add("NogyoKazei22B", "NogyoKazei22B")
        al8PerFields.Add("NogyoKazei22C", "NogyoKazei22C")
        '※1852年非該当
        al8PerFields.Add("NogyoKazei22D", String.Empty)
        al8PerFields.Add("NogyoKazei22E", "NogyoKazei22D")
        '23.85A-B
        al8PerFields.Add("NogyoKazei23A", "NogyoKazei23A")
        al8PerFields.Add("NogyoKazei23B", "NogyoKazei23B")
        'NOUKAZEI
        '※5153年当期発生処理
        '24.86A-C
        al8PerFields.Add("NogyoKazei24A", "NogyoKazei24A")
        al8PerFields.Add("NogyoKazei24B", "NogyoKazei24B")
        al8PerFields.Add("NogyoKazei24C", "NogyoKazei24C")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazei24D", String.Empty)
        ' Groups 24, 25 and 27 to 31 below use the same restore, with E read from 10-per D. The
        ' name columns of 27 to 29 are copied under the same name.
        al8PerFields.Add("NogyoKazei24E", "NogyoKazei24D")

        '25.87A-C
        al8PerFields.Add("NogyoKazei25A", "NogyoKazei25A")
        al8PerFields.Add("NogyoKazei25B", "NogyoKazei25B")
        al8PerFields.Add("NogyoKazei25C", "NogyoKazei25C")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazei25D", String.Empty)
        al8PerFields.Add("NogyoKazei25E", "NogyoKazei25D")

        '26.88A-B
        al8PerFields.Add("NogyoKazei26A", "NogyoKazei26A")
        al8PerFields.Add("NogyoKazei26B", "NogyoKazei26B")
        '27.89A-F
        al8PerFields.Add("NogyoKazeiName27", "NogyoKazeiName27")
        al8PerFields.Add("NogyoKazei27A", "NogyoKazei27A")
        al8PerFields.Add("NogyoKazei27B", "NogyoKazei27B")
        al8PerFields.Add("NogyoKazei27C", "NogyoKazei27C")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazei27D", String.Empty)
        al8PerFields.Add("NogyoKazei27E", "NogyoKazei27D")

        '28.90A-F
        al8PerFields.Add("NogyoKazeiName28", "NogyoKazeiName28")
        al8PerFields.Add("NogyoKazei28A", "NogyoKazei28A")
        al8PerFields.Add("NogyoKazei28B", "NogyoKazei28B")
        al8PerFields.Add("NogyoKazei28C", "NogyoKazei28C")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazei28D", String.Empty)
        al8PerFields.Add("NogyoKazei28E", "NogyoKazei28D")
        '29.90A-F
        al8PerFields.Add("NogyoKazeiName29", "NogyoKazeiName29")
        al8PerFields.Add("NogyoKazei29A", "NogyoKazei29A")
        al8PerFields.Add("NogyoKazei29B", "NogyoKazei29B")
        al8PerFields.Add("NogyoKazei29C", "NogyoKazei29C")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazei29D", String.Empty)
        al8PerFields.Add("NogyoKazei29E", "NogyoKazei29D")
        '30.90A-F
        al8PerFields.Add("NogyoKazei30A", "NogyoKazei30A")
        al8PerFields.Add("NogyoKazei30B", "NogyoKazei30B")
        al8PerFields.Add("NogyoKazei30C", "NogyoKazei30C")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazei30D", String.Empty)
        al8PerFields.Add("NogyoKazei30E", "NogyoKazei30D")
        '31.90A-F
        al8PerFields.Add("NogyoKazei31A", "NogyoKazei31A")
        al8PerFields.Add("NogyoKazei31B", "NogyoKazei31B")
        al8PerFields.Add("NogyoKazei31C", "NogyoKazei31C")
        '※50年１行空き処理
        al8PerFields.Add("NogyoKazei31D", String.Empty)
        al8PerFields.Add("NogyoKazei31E", "NogyoKazei31D")
        '32.91A
        al8PerFields.Add("NogyoKazei32A", "NogyoKazei32A")
        '33.92A
        al8PerFields.Add("NogyoKazei33A", "NogyoKazei33A")
        '34.93A
        al8PerFields.Add("NogyoKazei34A", "NogyoKazei34A")
        '35.94A
        al8PerFields.Add("NogyoKazei35A", "NogyoKazei35A")
        '36.95A
        al8PerFields.Add("NogyoKazei36A", "NogyoKazei36A")

        ' The copy comes before the literal assignment that follows. This keeps "1" the last value
        ' written to NogyoKazeiZeiTekiyoKbn, whatever CopyRowData does with the entry mapped to
        ' String.Empty.
        CopyRowData(dest8Row, dest10Row, al8PerFields, usercontext.User.UserID)

        '税適用区分収入
        dest8Row.NogyoKazeiZeiTekiyoKbn = "1"

        ' This replaces the first 8-per row in the same way the forward method replaces the 10-per
        ' row. With one existing row, the new row ends up at index 0.
        If dest8DataTable.Rows.Count > 0 Then
            dest8DataTable.Rows.RemoveAt(0)
        End If
        dest8DataTable.AddT_Shz8perNogyoKazeiRow(dest8Row)
        ' After this commit the new 8-per row is Unchanged, and the table holds no pending Added
        ' or Deleted rows.
        dest8DataTable.AcceptChanges()


    End Sub

#End Region

#Region "10号様式の２不動産課税総括"


    ''' <summary>
    ''' V272不動産課税総括用生データから10号の2用生データへの転記
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks></remarks>
    Private Sub Set10PerKazeiFudosanDataFromV272FudosanKazei(ByVal usercontext As Framework.Data.UserContextData)

        ' Only row 0 of the V272 table is read. The indexer throws if that table is empty.
        Dim destV272Row As ShzV272FudosanKazeiData.T_ShzV272FudosanKazeiRow = dataResultDs.ShzV272FudosanKazei.T_ShzV272FudosanKazei(0)
        Dim dest10DataTable As Shz10PerKazeiFudosanData.T_Shz10PerKazeiFudosanDataTable = dataResultDs.Shz10PerKazeiFudosan.T_Shz10PerKazeiFudosan
        Dim dest10Row As Shz10PerKazeiFudosanData.T_Shz10PerKazeiFudosanRow = dest10DataTable.NewT_Shz10PerKazeiFudosanRow()

        ' Keys are columns of the new 10-per row and values are V272 columns. Unlike the
        ' agricultural map, the shift here goes in the other direction: C becomes D instead of E
        ' becoming D.
        Dim al10PerFields As New Dictionary(Of String, String)
        al10PerFields.Add("JimushoID", "JimushoID")
        al10PerFields.Add("NaibuID", "NaibuID")
        '＊52年タテ計期発生収入が一行分詰めたため修正
        '1.20A-B
        al10PerFields.Add("FudosanKazei1A", "FudosanKazei1A")
        al10PerFields.Add("FudosanKazei1B", "FudosanKazei1B")

        '「当期発生」の入力欄を左詰め(１行をあける処理)
        al10PerFields.Add("FudosanKazei1C", String.Empty)
        ' 10-per D is read from V272 C and 10-per C gets no source. Example: V272 1C=300 gives
        ' 10-per 1D=300. The reverse method reads this D back into V272 1C.
        al10PerFields.Add("FudosanKazei1D", "FudosanKazei1C")

        ' E and F have no source in every group that uses the C-to-D shift. Groups 1–5, 7 and
        ' 10–14 follow this pattern.
        al10PerFields.Add("FudosanKazei1E", String.Empty)
        al10PerFields.Add("FudosanKazei1F", String.Empty)

        '2.21A-B
        al10PerFields.Add("FudosanKazei2A", "FudosanKazei2A")
        al10PerFields.Add("FudosanKazei2B", "FudosanKazei2B")

        '当期発生の入力欄を左詰め(１行をあける処理)
        al10PerFields.Add("FudosanKazei2C", String.Empty)
        al10PerFields.Add("FudosanKazei2D", "FudosanKazei2C")


        al10PerFields.Add("FudosanKazei2E", String.Empty)
        al10PerFields.Add("FudosanKazei2F", String.Empty)


        '3.22A-B
        al10PerFields.Add("FudosanKazeiName3", "FudosanKazeiName3")
        al10PerFields.Add("FudosanKazei3A", "FudosanKazei3A")
        al10PerFields.Add("FudosanKazei3B", "FudosanKazei3B")

        '当期発生の入力欄を左詰め(１行をあける処理)
        al10PerFields.Add("FudosanKazei3C", String.Empty)
        al10PerFields.Add("FudosanKazei3D", "FudosanKazei3C")

        al10PerFields.Add("FudosanKazei3E", String.Empty)
        al10PerFields.Add("FudosanKazei3F", String.Empty)


        '4.23A-B
        al10PerFields.Add("FudosanKazei4A", "FudosanKazei4A")
        al10PerFields.Add("FudosanKazei4B", "FudosanKazei4B")

        '当期発生の入力欄を左詰め(１行をあける処理)
        al10PerFields.Add("FudosanKazei4C", String.Empty)
        al10PerFields.Add("FudosanKazei4D", "FudosanKazei4C")


        al10PerFields.Add("FudosanKazei4E", String.Empty)
        al10PerFields.Add("FudosanKazei4F", String.Empty)


        '5.24A-B
        al10PerFields.Add("FudosanKazei5A", "FudosanKazei5A")
        al10PerFields.Add("FudosanKazei5B", "FudosanKazei5B")

        '当期発生の入力欄を左詰め(１行をあける処理)
        al10PerFields.Add("FudosanKazei5C", String.Empty)
        al10PerFields.Add("FudosanKazei5D", "FudosanKazei5C")


        al10PerFields.Add("FudosanKazei5E", String.Empty)
        al10PerFields.Add("FudosanKazei5F", String.Empty)


        '6.25A-B
        al10PerFields.Add("FudosanKazei6A", "FudosanKazei6A")
        ' Group 6 has only A and B, copied straight across. It is not shifted here and is also
        ' missing from the reverse method's group list.
        al10PerFields.Add("FudosanKazei6B", "FudosanKazei6B")

        '7.26A-B
        al10PerFields.Add("FudosanKazei7A", "FudosanKazei7A")

        '当期発生の入力欄を左詰め(１行をあける処理)
        al10PerFields.Add("FudosanKazei7C", String.Empty)
        ' Group 7 has no 7B key, so this map does not carry a B value for it. Its C, E and F
        ' follow the same pattern as the other shifted groups.
        al10PerFields.Add("FudosanKazei7D", "FudosanKazei7C")


        '※削除
        al10PerFields.Add("FudosanKazei7E", String.Empty)
        al10PerFields.Add("FudosanKazei7F", String.Empty)
        '8.27A-B
        al10PerFields.Add("FudosanKazei8A", "FudosanKazei8A")
        ' Groups 8 and 9 carry only A and B, unchanged. Like group 6, they are left out of the
        ' reverse method's shift list.
        al10PerFields.Add("FudosanKazei8B", "FudosanKazei8B")
        '㈡雑所得 9.28A-B
        al10PerFields.Add("FudosanKazei9A", "FudosanKazei9A")
        al10PerFields.Add("FudosanKazei9B", "FudosanKazei9B")
        '㈢利子所得 10.29A-B
        al10PerFields.Add("FudosanKazei10A", "FudosanKazei10A")
        al10PerFields.Add("FudosanKazei10B", "FudosanKazei10B")

        '当期発生の入力欄を左詰め(１行をあける処理)
        al10PerFields.Add("FudosanKazei10C", String.Empty)
        al10PerFields.Add("FudosanKazei10D", "FudosanKazei10C")

        al10PerFields.Add("FudosanKazei10E", String.Empty)
        al10PerFields.Add("FudosanKazei10F", String.Empty)
        '㈣配当所得 11.30A-B
        al10PerFields.Add("FudosanKazei11A", "FudosanKazei11A")
        al10PerFields.Add("FudosanKazei11B", "FudosanKazei11B")

        '当期発生の入力欄を左詰め(１行をあける処理)
        al10PerFields.Add("FudosanKazei11C", String.Empty)
        al10PerFields.Add("FudosanKazei11D", "FudosanKazei11C")


        al10PerFields.Add("FudosanKazei11E", String.Empty)
        al10PerFields.Add("FudosanKazei11F", String.Empty)


        'かん水用施設 12.32A-B
        al10PerFields.Add("FudosanKazeiName12", "FudosanKazeiName12")
        ' FudosanKazeiName12 is copied under the same name, as is FudosanKazeiName3 above. No
        ' other name columns appear in this map.
        al10PerFields.Add("FudosanKazei12A", "FudosanKazei12A")
        al10PerFields.Add("FudosanKazei12B", "FudosanKazei12B")

        '当期発生の入力欄を左詰め(１行をあける処理)
        al10PerFields.Add("FudosanKazei12C", String.Empty)
        al10PerFields.Add("FudosanKazei12D", "FudosanKazei12C")

        al10PerFields.Add("FudosanKazei12E", String.Empty)
        al10PerFields.Add("FudosanKazei12F", String.Empty)


        '区分所有者負担金 13.33A-B
        al10PerFields.Add("FudosanKazei13A", "FudosanKazei13A")
        al10PerFields.Add("FudosanKazei13B", "FudosanKazei13B")

        '当期発生の入力欄を左詰め(１行をあける処理)
        al10PerFields.Add("FudosanKazei13C", String.Empty)
        al10PerFields.Add("FudosanKazei13D", "FudosanKazei13C")

        al10PerFields.Add("FudosanKazei13E", String.Empty)
        al10PerFields.Add("FudosanKazei13F", String.Empty)

        '14.34A-B
        al10PerFields.Add("FudosanKazei14A", "FudosanKazei14A")
        al10PerFields.Add("FudosanKazei14B", "FudosanKazei14B")

        '当期発生の入力欄を左詰め(１行をあける処理)
        al10PerFields.Add("FudosanKazei14C", String.Empty)
        al10PerFields.Add("FudosanKazei14D", "FudosanKazei14C")


        al10PerFields.Add("FudosanKazei14E", String.Empty)
        al10PerFields.Add("FudosanKazei14F", String.Empty)


        '15.35A
        al10PerFields.Add("FudosanKazei15A", "FudosanKazei15A")


        ' CopyRowData is given the new 10-per row first and the V272 row second. Group 15
        ' contributes only its A column to this map.
        CopyRowData(dest10Row, destV272Row, al10PerFields, usercontext.User.UserID)

        ' Only the first existing 10-per row is removed. With one existing row, the new row then
        ' becomes row 0, which SetV272FudosanKazeiDataFrom10PerKazeiFudosan reads.
        If dest10DataTable.Rows.Count > 0 Then
            dest10DataTable.Rows.RemoveAt(0)
        End If
        dest10DataTable.AddT_Shz10PerKazeiFudosanRow(dest10Row)
        ' This commits the swap so that the new row's RowState is Unchanged rather than Added.
        dest10DataTable.AcceptChanges()


    End Sub

#End Region

#Region "V272不動産課税総括"


    ''' <summary>
    ''' 10号の2用生データからV272不動産課税総括用生データへの転記
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks></remarks>
    Private Sub SetV272FudosanKazeiDataFrom10PerKazeiFudosan(ByVal usercontext As Framework.Data.UserContextData)

        ' Only row 0 of the 10-per table is read, and the indexer throws if that table is empty.
        Dim dest10Row As Shz10PerKazeiFudosanData.T_Shz10PerKazeiFudosanRow = dataResultDs.Shz10PerKazeiFudosan.T_Shz10PerKazeiFudosan(0)
        Dim destV272DataTable As ShzV272FudosanKazeiData.T_ShzV272FudosanKazeiDataTable = dataResultDs.ShzV272FudosanKazei.T_ShzV272FudosanKazei
        ' The new V272 row has the table's schema and defaults. It is attached only by
        ' AddT_ShzV272FudosanKazeiRow below.
        Dim destV272Row As ShzV272FudosanKazeiData.T_ShzV272FudosanKazeiRow = destV272DataTable.NewT_ShzV272FudosanKazeiRow()

        ' The loop below fills this map. Its keys are V272 column names.
        Dim al10PerFields As New Dictionary(Of String, String)


        ' Unlike the other three methods, this map is built from the V272 table's own columns
        ' rather than listed by hand. Each V272 column is read from the 10-per column of the
        ' same name, except that the shifted C columns are read back from the 10-per D. A column
        ' later added to the V272 table is picked up here automatically and is looked up under
        ' the same name in the 10-per row.
        For Each col As DataColumn In destV272DataTable.Columns
            ' RowVersion and LastUpdateTime never get an entry. The array's Contains compares the
            ' strings exactly and with case, so a column name that differs only in case would
            ' still be mapped.
            If Not {"RowVersion", "LastUpdateTime"}.Contains(col.ColumnName) Then
                ' By default a column is read from the 10-per column with the same name.
                Dim srcName As String = col.ColumnName
                '当期発生の入力欄を戻す(10号の2 D → V272 C)
                For Each g As String In {"1", "2", "3", "4", "5", "7", "10", "11", "12", "13", "14"}
                    ' Equality is tested on the whole name, so "FudosanKazei10C" matches only
                    ' g="10" and not g="1", and it becomes "FudosanKazei10D". The list is exactly
                    ' the set of groups whose C the forward method moved into D. Groups 6, 8, 9
                    ' and 15 are absent, as they were never shifted.
                    If srcName = "FudosanKazei" & g & "C" Then srcName = "FudosanKazei" & g & "D"
                Next
                ' Column names within one DataTable are distinct, so this Add does not meet a
                ' duplicate key.
                al10PerFields.Add(col.ColumnName, srcName)
            End If
        Next

        ' Here the map holds every V272 column except the two excluded above, so JimushoID,
        ' NaibuID and the name columns come across unshifted, and the shifted C amounts come
        ' from the 10-per D columns.
        CopyRowData(destV272Row, dest10Row, al10PerFields, usercontext.User.UserID)

        ' This replaces the first V272 row in the same way as the other three methods. With one
        ' existing row, the new row lands at index 0, where
        ' Set10PerKazeiFudosanDataFromV272FudosanKazei reads it.
        If destV272DataTable.Rows.Count > 0 Then
            destV272DataTable.Rows.RemoveAt(0)
        End If
        destV272DataTable.AddT_ShzV272FudosanKazeiRow(destV272Row)
        ' After AcceptChanges the new V272 row is Unchanged and the removed row leaves nothing
        ' pending.
        destV272DataTable.AcceptChanges()


    End Sub

#End Region


#End Region

#Region "10号様式生データ作成時"

#End Region

#End Region

End Class
