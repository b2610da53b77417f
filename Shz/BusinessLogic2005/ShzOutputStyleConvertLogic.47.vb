' Copies form data between typed DataSet tables held in dataResultDs by building a new destination
' row, filling it through CopyRowData with a dictionary that pairs destination column names (keys)
' with source column names (values), and putting it in place of the row at index 0 of the
' destination table. One routine fills the Shz10PerFhyo5_1Kani row from the ShzVR030Fhyo5_3Kani
' row, turning source columns A, B and C into destination columns D, E and F on the same row
' number. The other fills the ShzVR051ShinkokushoIppan row from the Shz10PerShinkokushoIppan row,
' but takes the amount columns from the ShzVR051 row it replaces, when one exists. Both read
' source row 0, so the source table must already hold a row, and both end with AcceptChanges on
' the destination table.
Imports System
Imports System.Collections.Generic

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region " フィールド宣言 "

#End Region

    ''' <summary>
    ''' Builds one Shz10PerFhyo5_1Kani row from row 0 of ShzVR030Fhyo5_3Kani and makes it the
    ''' table's content. The steps run in a fixed order: create a detached row, fill the column map,
    ''' copy with CopyRowData, drop the existing row 0, add the new row and accept changes. If the
    ''' source table is empty, the (0) indexer throws before anything in the destination table is
    ''' touched. Any value the removed row held in a column that the map gives no source is not
    ''' carried over to the new row.
    ''' </summary>
    Private Sub Set10PerFhyo5_1KaniDataFromVR030Fhyo5_3Kani(ByVal userContext As UserContextData)

        Dim destRow_fhyo5_1 As Shz10PerFhyo5_1KaniData.T_Shz10PerFhyo5_1KaniRow
        ' Keyed by destination column name, valued by source column name; Dictionary.Add throws on
        ' a repeated key, so each destination column may appear only once in the list below.
        Dim dicMap_fhyo5_1 As Dictionary(Of String, String)

        ' The same table object is both the target of the removal and the one that receives the
        ' new row, so both steps act on one table.
        Dim tableFhyo5_1 As Shz10PerFhyo5_1KaniData.T_Shz10PerFhyo5_1KaniDataTable

        '分離課税に係る所得金額の計算のデータは１レコードなので一つ目のレコードを取得しておく
        Dim sourceRow As DataRow = dataResultDs.ShzVR030Fhyo5_3Kani.T_ShzVR030Fhyo5_3Kani(0)


        '表5-1：分離課税の所得金額（土地建物等）に対し、
        '表5-3：分離課税の山林所得金額をコピーする
        tableFhyo5_1 = dataResultDs.Shz10PerFhyo5_1Kani.T_Shz10PerFhyo5_1Kani
        ' The new row has the table's schema but stays detached until it is added at the end, so
        ' filling it changes nothing in the table yet.
        destRow_fhyo5_1 = tableFhyo5_1.NewT_Shz10PerFhyo5_1KaniRow
        ' A fresh map is built on every call; nothing from an earlier call is reused.
        dicMap_fhyo5_1 = New Dictionary(Of String, String)
        '***１行目***
        dicMap_fhyo5_1.Add("JimushoID", "JimushoID")
        ' The two ID columns have the same name on both sides, unlike the amount columns that
        ' follow.
        dicMap_fhyo5_1.Add("NaibuID", "NaibuID")
        '①
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku1X", String.Empty)
        ' Rule for every numbered row: destination D reads source A, E reads B, F reads C, with
        ' the row number unchanged. Example: Fhyo5_1Kingaku14E is filled from Fhyo5_3Kingaku14B.
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku1D", "Fhyo5_3Kingaku1A") '短期譲渡所得金額
        ' Each Kbn column follows its amount column with the same letter change, so
        ' Fhyo5_1Kingaku1DKbn reads Fhyo5_3Kingaku1AKbn.
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku1DKbn", "Fhyo5_3Kingaku1AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku1E", "Fhyo5_3Kingaku1B") '長期譲渡所得金額
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku1EKbn", "Fhyo5_3Kingaku1BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku1F", "Fhyo5_3Kingaku1C") '譲渡所得金額
        '②
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku2X", String.Empty)
        ' Rows 2 to 5 map only the three amount columns and have no Kbn columns on either side.
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku2D", "Fhyo5_3Kingaku2A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku2E", "Fhyo5_3Kingaku2B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku2F", "Fhyo5_3Kingaku2C")
        '***２行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku3X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku3D", "Fhyo5_3Kingaku3A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku3E", "Fhyo5_3Kingaku3B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku3F", "Fhyo5_3Kingaku3C")
        '***３行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku4X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku4D", "Fhyo5_3Kingaku4A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku4E", "Fhyo5_3Kingaku4B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku4F", "Fhyo5_3Kingaku4C")
        '***４行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku5X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku5D", "Fhyo5_3Kingaku5A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku5E", "Fhyo5_3Kingaku5B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku5F", "Fhyo5_3Kingaku5C")
        '***１１行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku6X", String.Empty)
        ' Row 6, like row 1 and rows 14 to 37, carries Kbn columns for D and E; the map never
        ' lists a Kbn for a Kingaku F column.
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku6D", "Fhyo5_3Kingaku6A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku6DKbn", "Fhyo5_3Kingaku6AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku6E", "Fhyo5_3Kingaku6B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku6EKbn", "Fhyo5_3Kingaku6BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku6F", "Fhyo5_3Kingaku6C")
        '***１２行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku7X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku7D", "Fhyo5_3Kingaku7A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku7E", "Fhyo5_3Kingaku7B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku7F", "Fhyo5_3Kingaku7C")
        ' Rows 7 to 12 add a Wariai column and its Kbn on the F side only, read from the matching
        ' C-side Wariai columns of the source.
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku7FWariai", "Fhyo5_3Kingaku7CWariai")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku7FWariaiKbn", "Fhyo5_3Kingaku7CWariaiKbn")
        '***１３行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku8X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku8D", "Fhyo5_3Kingaku8A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku8E", "Fhyo5_3Kingaku8B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku8F", "Fhyo5_3Kingaku8C")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku8FWariai", "Fhyo5_3Kingaku8CWariai")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku8FWariaiKbn", "Fhyo5_3Kingaku8CWariaiKbn")
        '***１４行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku9X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku9D", "Fhyo5_3Kingaku9A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku9E", "Fhyo5_3Kingaku9B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku9F", "Fhyo5_3Kingaku9C")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku9FWariai", "Fhyo5_3Kingaku9CWariai")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku9FWariaiKbn", "Fhyo5_3Kingaku9CWariaiKbn")
        '***１５行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku10X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku10D", "Fhyo5_3Kingaku10A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku10E", "Fhyo5_3Kingaku10B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku10F", "Fhyo5_3Kingaku10C")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku10FWariai", "Fhyo5_3Kingaku10CWariai")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku10FWariaiKbn", "Fhyo5_3Kingaku10CWariaiKbn")
        '***１６行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku11X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku11D", "Fhyo5_3Kingaku11A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku11E", "Fhyo5_3Kingaku11B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku11F", "Fhyo5_3Kingaku11C")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku11FWariai", "Fhyo5_3Kingaku11CWariai")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku11FWariaiKbn", "Fhyo5_3Kingaku11CWariaiKbn")
        '***１７行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku12X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku12D", "Fhyo5_3Kingaku12A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku12E", "Fhyo5_3Kingaku12B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku12F", "Fhyo5_3Kingaku12C")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku12FWariai", "Fhyo5_3Kingaku12CWariai")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku12FWariaiKbn", "Fhyo5_3Kingaku12CWariaiKbn")
        '***１８行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku13X", String.Empty)
        ' Row 13 has neither Kbn nor Wariai columns, unlike the rows on either side of it.
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku13D", "Fhyo5_3Kingaku13A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku13E", "Fhyo5_3Kingaku13B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku13F", "Fhyo5_3Kingaku13C")
        '***１９行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku14X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku14D", "Fhyo5_3Kingaku14A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku14DKbn", "Fhyo5_3Kingaku14AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku14E", "Fhyo5_3Kingaku14B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku14EKbn", "Fhyo5_3Kingaku14BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku14F", "Fhyo5_3Kingaku14C")
        '***２０行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku15X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku15D", "Fhyo5_3Kingaku15A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku15DKbn", "Fhyo5_3Kingaku15AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku15E", "Fhyo5_3Kingaku15B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku15EKbn", "Fhyo5_3Kingaku15BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku15F", "Fhyo5_3Kingaku15C")
        '***２１行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku16X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku16D", "Fhyo5_3Kingaku16A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku16DKbn", "Fhyo5_3Kingaku16AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku16E", "Fhyo5_3Kingaku16B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku16EKbn", "Fhyo5_3Kingaku16BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku16F", "Fhyo5_3Kingaku16C")
        '***２２行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku17X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku17D", "Fhyo5_3Kingaku17A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku17DKbn", "Fhyo5_3Kingaku17AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku17E", "Fhyo5_3Kingaku17B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku17EKbn", "Fhyo5_3Kingaku17BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku17F", "Fhyo5_3Kingaku17C")
        '***２３行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku18X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku18D", "Fhyo5_3Kingaku18A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku18DKbn", "Fhyo5_3Kingaku18AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku18E", "Fhyo5_3Kingaku18B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku18EKbn", "Fhyo5_3Kingaku18BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku18F", "Fhyo5_3Kingaku18C")
        '***２４行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku19X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku19D", "Fhyo5_3Kingaku19A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku19DKbn", "Fhyo5_3Kingaku19AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku19E", "Fhyo5_3Kingaku19B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku19EKbn", "Fhyo5_3Kingaku19BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku19F", "Fhyo5_3Kingaku19C")
        '***２５行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku20X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku20D", "Fhyo5_3Kingaku20A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku20DKbn", "Fhyo5_3Kingaku20AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku20E", "Fhyo5_3Kingaku20B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku20EKbn", "Fhyo5_3Kingaku20BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku20F", "Fhyo5_3Kingaku20C")
        '***２６行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku21XMinashi", String.Empty)
        ' Each X column is listed with String.Empty instead of a source column name; the map names
        ' no Fhyo5_3 column for any X column.
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku21X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku21DMinashi", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku21D", "Fhyo5_3Kingaku21A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku21DKbn", "Fhyo5_3Kingaku21AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku21EMinashi", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku21E", "Fhyo5_3Kingaku21B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku21EKbn", "Fhyo5_3Kingaku21BKbn")
        ' Row 21 alone has Minashi columns; only the F one reads a source column
        ' (Fhyo5_3Kingaku21CMinashi), while the X, D and E ones are listed with String.Empty.
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku21FMinashi", "Fhyo5_3Kingaku21CMinashi")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku21F", "Fhyo5_3Kingaku21C")
        '***２７行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku22X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku22D", "Fhyo5_3Kingaku22A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku22DKbn", "Fhyo5_3Kingaku22AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku22E", "Fhyo5_3Kingaku22B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku22EKbn", "Fhyo5_3Kingaku22BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku22F", "Fhyo5_3Kingaku22C")
        '***２８行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku23X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku23D", "Fhyo5_3Kingaku23A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku23DKbn", "Fhyo5_3Kingaku23AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku23E", "Fhyo5_3Kingaku23B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku23EKbn", "Fhyo5_3Kingaku23BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku23F", "Fhyo5_3Kingaku23C")
        '***２９行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku24X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku24D", "Fhyo5_3Kingaku24A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku24DKbn", "Fhyo5_3Kingaku24AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku24E", "Fhyo5_3Kingaku24B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku24EKbn", "Fhyo5_3Kingaku24BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku24F", "Fhyo5_3Kingaku24C")
        '***３０行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku25X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku25D", "Fhyo5_3Kingaku25A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku25DKbn", "Fhyo5_3Kingaku25AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku25E", "Fhyo5_3Kingaku25B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku25EKbn", "Fhyo5_3Kingaku25BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku25F", "Fhyo5_3Kingaku25C")
        '***３１行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku26X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku26D", "Fhyo5_3Kingaku26A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku26DKbn", "Fhyo5_3Kingaku26AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku26E", "Fhyo5_3Kingaku26B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku26EKbn", "Fhyo5_3Kingaku26BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku26F", "Fhyo5_3Kingaku26C")
        '***３２行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku27X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku27D", "Fhyo5_3Kingaku27A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku27DKbn", "Fhyo5_3Kingaku27AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku27E", "Fhyo5_3Kingaku27B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku27EKbn", "Fhyo5_3Kingaku27BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku27F", "Fhyo5_3Kingaku27C")
        '***３３行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku28X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku28D", "Fhyo5_3Kingaku28A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku28DKbn", "Fhyo5_3Kingaku28AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku28E", "Fhyo5_3Kingaku28B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku28EKbn", "Fhyo5_3Kingaku28BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku28F", "Fhyo5_3Kingaku28C")
        '***３４行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku29X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku29D", "Fhyo5_3Kingaku29A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku29DKbn", "Fhyo5_3Kingaku29AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku29E", "Fhyo5_3Kingaku29B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku29EKbn", "Fhyo5_3Kingaku29BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku29F", "Fhyo5_3Kingaku29C")
        '***３５行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku30X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku30D", "Fhyo5_3Kingaku30A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku30DKbn", "Fhyo5_3Kingaku30AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku30E", "Fhyo5_3Kingaku30B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku30EKbn", "Fhyo5_3Kingaku30BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku30F", "Fhyo5_3Kingaku30C")
        '***３６行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku31X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku31D", "Fhyo5_3Kingaku31A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku31DKbn", "Fhyo5_3Kingaku31AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku31E", "Fhyo5_3Kingaku31B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku31EKbn", "Fhyo5_3Kingaku31BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku31F", "Fhyo5_3Kingaku31C")
        '***３７行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku32X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku32D", "Fhyo5_3Kingaku32A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku32DKbn", "Fhyo5_3Kingaku32AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku32E", "Fhyo5_3Kingaku32B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku32EKbn", "Fhyo5_3Kingaku32BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku32F", "Fhyo5_3Kingaku32C")
        '***３８行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku33X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku33D", "Fhyo5_3Kingaku33A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku33DKbn", "Fhyo5_3Kingaku33AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku33E", "Fhyo5_3Kingaku33B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku33EKbn", "Fhyo5_3Kingaku33BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku33F", "Fhyo5_3Kingaku33C")
        '***３９行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku34X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku34D", "Fhyo5_3Kingaku34A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku34DKbn", "Fhyo5_3Kingaku34AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku34E", "Fhyo5_3Kingaku34B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku34EKbn", "Fhyo5_3Kingaku34BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku34F", "Fhyo5_3Kingaku34C")
        '***４０行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku35X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku35D", "Fhyo5_3Kingaku35A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku35DKbn", "Fhyo5_3Kingaku35AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku35E", "Fhyo5_3Kingaku35B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku35EKbn", "Fhyo5_3Kingaku35BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku35F", "Fhyo5_3Kingaku35C")
        '***４１行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku36X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku36D", "Fhyo5_3Kingaku36A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku36DKbn", "Fhyo5_3Kingaku36AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku36E", "Fhyo5_3Kingaku36B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku36EKbn", "Fhyo5_3Kingaku36BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku36F", "Fhyo5_3Kingaku36C")
        '***４２行目***
        dicMap_fhyo5_1.Add("Fhyo5_1Keisanshiki37X", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Keisanshiki37XKbn", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku37X", String.Empty)
        ' Keisanshiki columns appear only on row 37; the X, D and E ones and their Kbn columns are
        ' listed with String.Empty, and only the F side reads Keisanshiki37C and its Kbn.
        dicMap_fhyo5_1.Add("Fhyo5_1Keisanshiki37D", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Keisanshiki37DKbn", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku37D", "Fhyo5_3Kingaku37A")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku37DKbn", "Fhyo5_3Kingaku37AKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Keisanshiki37E", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Keisanshiki37EKbn", String.Empty)
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku37E", "Fhyo5_3Kingaku37B")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku37EKbn", "Fhyo5_3Kingaku37BKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Keisanshiki37F", "Fhyo5_3Keisanshiki37C")
        dicMap_fhyo5_1.Add("Fhyo5_1Keisanshiki37FKbn", "Fhyo5_3Keisanshiki37CKbn")
        dicMap_fhyo5_1.Add("Fhyo5_1Kingaku37F", "Fhyo5_3Kingaku37C")

        ' The whole map is applied in one call, and before the existing row 0 is removed, so the
        ' old row is still in the table while the new one is filled.
        CopyRowData(destRow_fhyo5_1, sourceRow, dicMap_fhyo5_1, userContext.User.UserID)
        'すでに自動生成されているデータをキャンセルする
        If 0 < tableFhyo5_1.Rows.Count Then
            ' Only index 0 is removed; with two or more rows already present, the others stay and
            ' the new row is added after them. Rows.RemoveAt takes the row out of the table rather
            ' than marking it Deleted.
            tableFhyo5_1.Rows.RemoveAt(0)
        End If
        ' When the table held zero or one row beforehand, the new row ends up at index 0, which is
        ' where reads that use the (0) indexer find it.
        tableFhyo5_1.AddT_Shz10PerFhyo5_1KaniRow(destRow_fhyo5_1)

        ' AcceptChanges sets every row of the table to Unchanged, so the added row is not reported
        ' as Added by any later change query on this table.
        tableFhyo5_1.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Builds one ShzVR051ShinkokushoIppan row from two places: attribute and header columns come
    ''' from row 0 of Shz10PerShinkokushoIppan, and amount columns come from the ShzVR051 row
    ''' already in the destination table. Every mapping pairs a column with the same name on both
    ''' sides. The existing destination row is read first and removed afterwards, so its values
    ''' reach the new row before it leaves the table. If Shz10PerShinkokushoIppan has no row, the
    ''' (0) indexer throws before the destination table changes.
    ''' </summary>
    Private Sub SetVR051ShinkokushoIppanDataFrom10PerShinkokushoIppan(ByVal userContext As UserContextData)

        '確定申告書を作成するデータの引き写し
        Dim dicMap As Dictionary(Of String, String)
        ' New row that takes the place of the existing row 0 of the destination table.
        Dim destRow As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow
        ' Second map, used only against the existing destination row, not the Shz10Per source row.
        Dim dicMap_display As Dictionary(Of String, String)

        ' The destination table supplies the amount values and also receives the new row.
        Dim tableDest As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanDataTable

        'すでに初期値が入れられているレコードを取得
        Dim sourceRow As DataRow = dataResultDs.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0)

        '引き写し先データテーブルの新規作成行を取得しておく
        tableDest = dataResultDs.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan
        ' Created detached, so the existing row 0 is still the only row the table indexer can
        ' return while the copies run.
        destRow = tableDest.NewT_ShzVR051ShinkokushoIppanRow

        ' First map: columns taken from the Shz10PerShinkokushoIppan row.
        dicMap = New Dictionary(Of String, String)

        ' Key and value are the same name throughout this map, e.g. NozeichiTel reads NozeichiTel.
        dicMap.Add("JimushoID", "JimushoID")
        dicMap.Add("NaibuID", "NaibuID")
        '***１行目***
        dicMap.Add("ShinkokushoSofuKbn", "ShinkokushoSofuKbn")
        '***２行目***
        dicMap.Add("Shokan", "Shokan")
        '***３行目***
        dicMap.Add("Yohi", "Yohi")
        '***５行目***
        dicMap.Add("ZeimuShochoName", "ZeimuShochoName")
        ' Most text columns travel with a Kbn column of the same stem, and both are listed so the
        ' pair stays together.
        dicMap.Add("ZeimuShochoNameKbn", "ZeimuShochoNameKbn")
        dicMap.Add("NozeichiAddressInyoMotoKbn", "NozeichiAddressInyoMotoKbn")
        dicMap.Add("NozeichiAddress1", "NozeichiAddress1")
        dicMap.Add("NozeichiAddress2", "NozeichiAddress2")
        dicMap.Add("NozeichiAddressKbn", "NozeichiAddressKbn")
        dicMap.Add("NozeichiTel", "NozeichiTel")
        dicMap.Add("NozeichiTelKbn", "NozeichiTelKbn")
        '***６行目***
        dicMap.Add("YagoFurigana", "YagoFurigana")
        dicMap.Add("YagoFuriganaKbn", "YagoFuriganaKbn")
        dicMap.Add("Yago", "Yago")
        dicMap.Add("YagoKbn", "YagoKbn")
        '***７行目***
        dicMap.Add("DaihyoshaFurigana", "DaihyoshaFurigana")
        dicMap.Add("DaihyoshaFuriganaKbn", "DaihyoshaFuriganaKbn")
        dicMap.Add("DaihyoshaName", "DaihyoshaName")
        dicMap.Add("DaihyoshaNameKbn", "DaihyoshaNameKbn")
        '***８行目***
        dicMap.Add("FromKazeiKikan", "FromKazeiKikan")
        dicMap.Add("ToKazeiKikan", "ToKazeiKikan")
        dicMap.Add("ShinkokushoKbn", "ShinkokushoKbn")
        dicMap.Add("FromChukanShinkokuKikan", "FromChukanShinkokuKikan")
        dicMap.Add("ToChukanShinkokuKikan", "ToChukanShinkokuKikan")
        dicMap.Add("KappuKijunYuko", "KappuKijunYuko")
        dicMap.Add("KappuKijunMuko", "KappuKijunMuko")
        dicMap.Add("NobebaraiKijunYuko", "NobebaraiKijunYuko")
        dicMap.Add("NobebaraiKijunMuko", "NobebaraiKijunMuko")
        dicMap.Add("KojiShinkoKijunYuko", "KojiShinkoKijunYuko")
        dicMap.Add("KojiShinkoKijunMuko", "KojiShinkoKijunMuko")
        dicMap.Add("GenkinShugiYuko", "GenkinShugiYuko")
        dicMap.Add("GenkinShugiMuko", "GenkinShugiMuko")
        dicMap.Add("TokureiYuko", "TokureiYuko")
        dicMap.Add("TokureiMuko", "TokureiMuko")
        ' KoujoZeigakuCalc closes the group of Yuko/Muko pairs and, like them, comes from the
        ' Shz10Per row.
        dicMap.Add("KoujoZeigakuCalc", "KoujoZeigakuCalc")
        '***９行目***
        dicMap.Add("KijunkikanKazeiuriage", "KijunkikanKazeiuriage")
        '***１０行目***
        dicMap.Add("BankName", "BankName")
        dicMap.Add("BankKbn", "BankKbn")
        dicMap.Add("ShitenName", "ShitenName")
        dicMap.Add("ShitenNameKbn", "ShitenNameKbn")
        dicMap.Add("ShitenKbn", "ShitenKbn")
        '***１１行目***
        dicMap.Add("YokinName", "YokinName")
        '***１２行目***
        dicMap.Add("KozaBango", "KozaBango")
        dicMap.Add("KozaBangoKbn", "KozaBangoKbn")
        '***１３行目***
        dicMap.Add("YubinkyokuName", "YubinkyokuName")
        '***１４行目***
        dicMap.Add("YokinNo1", "YokinNo1")
        dicMap.Add("YokinNo2", "YokinNo2")
        '***１５行目***
        dicMap.Add("Zeirishiho30Jo", "Zeirishiho30Jo")
        dicMap.Add("Zeirishiho30JoKbn", "Zeirishiho30JoKbn")
        '***１６行目***
        dicMap.Add("Zeirishiho33Jo2", "Zeirishiho33Jo2")
        dicMap.Add("Zeirishiho33Jo2Kbn", "Zeirishiho33Jo2Kbn")
        '***１９行目***
        dicMap.Add("RangaiUpper1", "RangaiUpper1")
        dicMap.Add("RangaiUpper2", "RangaiUpper2")
        dicMap.Add("RangaiLower1", "RangaiLower1")
        dicMap.Add("RangaiLower2", "RangaiLower2")
        '***２０行目***
        dicMap.Add("FurikaeKeizokuKbn", "FurikaeKeizokuKbn")
        '***２１行目***
        dicMap.Add("KozaDoiKbn", "KozaDoiKbn")
        '***２２行目***
        dicMap.Add("TsuchiKiboKbn", "TsuchiKiboKbn")

        ' Columns listed here are not read from the Shz10Per row at all; they come from the
        ' existing destination row, so the amounts already in ShzVR051 are kept.
        dicMap_display = New Dictionary(Of String, String)

        ' Each pair of the IppanKingaku1 to 6 columns carries its own Kbn column.
        dicMap_display.Add("IppanKingaku1", "IppanKingaku1")
        dicMap_display.Add("IppanKingaku1Kbn", "IppanKingaku1Kbn")
        dicMap_display.Add("IppanKingaku2", "IppanKingaku2")
        dicMap_display.Add("IppanKingaku2Kbn", "IppanKingaku2Kbn")
        '***６行目***
        dicMap_display.Add("IppanKingaku3", "IppanKingaku3")
        dicMap_display.Add("IppanKingaku3Kbn", "IppanKingaku3Kbn")
        dicMap_display.Add("IppanKingaku4", "IppanKingaku4")
        dicMap_display.Add("IppanKingaku4Kbn", "IppanKingaku4Kbn")
        '***７行目***
        dicMap_display.Add("IppanKingaku5", "IppanKingaku5")
        dicMap_display.Add("IppanKingaku5Kbn", "IppanKingaku5Kbn")
        dicMap_display.Add("IppanKingaku6", "IppanKingaku6")
        dicMap_display.Add("IppanKingaku6Kbn", "IppanKingaku6Kbn")
        '***１６行目***
        dicMap_display.Add("IppanKingaku7", "IppanKingaku7")
        ' IppanKingaku7 to 14 have no Kbn columns.
        dicMap_display.Add("IppanKingaku8", "IppanKingaku8")
        dicMap_display.Add("IppanKingaku9", "IppanKingaku9")
        dicMap_display.Add("IppanKingaku10", "IppanKingaku10")
        dicMap_display.Add("IppanKingaku11", "IppanKingaku11")
        dicMap_display.Add("IppanKingaku12", "IppanKingaku12")
        dicMap_display.Add("IppanKingaku13", "IppanKingaku13")
        dicMap_display.Add("IppanKingaku14", "IppanKingaku14")
        '***２０行目***
        dicMap_display.Add("IppanKingaku15", "IppanKingaku15")
        dicMap_display.Add("IppanKingaku15Kbn", "IppanKingaku15Kbn")
        '***２１行目***
        dicMap_display.Add("IppanKingaku16", "IppanKingaku16")
        dicMap_display.Add("IppanKingaku16Kbn", "IppanKingaku16Kbn")
        '***２２行目***
        dicMap_display.Add("IppanKingaku17", "IppanKingaku17")
        dicMap_display.Add("IppanKingaku17Kbn", "IppanKingaku17Kbn")
        '***２３行目***
        dicMap_display.Add("IppanKingaku18", "IppanKingaku18")
        dicMap_display.Add("IppanKingaku18Kbn", "IppanKingaku18Kbn")


        ' Of IppanKingaku19 to 26, only 26 has a Kbn column.
        dicMap_display.Add("IppanKingaku19", "IppanKingaku19")
        dicMap_display.Add("IppanKingaku20", "IppanKingaku20")
        dicMap_display.Add("IppanKingaku21", "IppanKingaku21")
        dicMap_display.Add("IppanKingaku22", "IppanKingaku22")
        dicMap_display.Add("IppanKingaku23", "IppanKingaku23")
        dicMap_display.Add("IppanKingaku24", "IppanKingaku24")
        dicMap_display.Add("IppanKingaku25", "IppanKingaku25")
        dicMap_display.Add("IppanKingaku26", "IppanKingaku26")
        dicMap_display.Add("IppanKingaku26Kbn", "IppanKingaku26Kbn")


        ' NiwaritokureiKbn is also kept from the existing destination row, not refreshed from the
        ' source.
        dicMap_display.Add("NiwaritokureiKbn", "NiwaritokureiKbn")

        ' The attribute and header columns are filled first from the source row.
        CopyRowData(destRow, sourceRow, dicMap, userContext.User.UserID)
        ' The amount copy must run while the old row is still at index 0; after RemoveAt the (0)
        ' indexer would return another row or throw. If the table is empty, this method fills no
        ' column from the display map.
        If 0 < tableDest.Rows.Count Then
            ' tableDest(0) is the row about to be removed; the new row is still detached and
            ' cannot be returned here.
            CopyRowData(destRow, tableDest(0), dicMap_display, userContext.User.UserID)
            ' Only index 0 is taken out; any further rows stay in the table.
            tableDest.Rows.RemoveAt(0)
        End If
        ' With at most one row there beforehand, the new row now sits at index 0.
        tableDest.AddT_ShzVR051ShinkokushoIppanRow(destRow)
        ' Leaves every row Unchanged, so neither the removal nor the addition shows up as a
        ' pending change on this table.
        tableDest.AcceptChanges()

    End Sub

End Class
