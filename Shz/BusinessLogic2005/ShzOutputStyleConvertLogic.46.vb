Option Explicit On
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region " 変数宣言 "

#End Region

#Region " 非公開プロパティ "
#End Region

#Region " 公開メソッド "
#End Region

#Region " 非公開メソッド "

#Region "PDFプレビュー、PDF出力のみ"

#Region "標準様式"
#Region "経理製作所でExcel作成"
    ''' <summary>
    ''' 付表5-1（簡易課税）のデータを付表5-3へ転記
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <remarks></remarks>
    Private Sub SetVR030Fhyo5_3KaniDataFrom10PerFhyo5_1Kani(ByVal userContext As UserContextData)
        ' Typed table for the target schedule. Rows are added through its generated Add method
        ' so that the typed row matches this table.
        Dim dataTable As ShzVR030Fhyo5_3KaniData.T_ShzVR030Fhyo5_3KaniDataTable

        ' Only the first row of the source table is read. If that table is empty, the indexer
        ' throws, and the target table is left untouched. The row is typed as a plain DataRow,
        ' so the copy works purely by column name.
        Dim dataRowFhyo5_1Kani As DataRow = dataResultDs.Shz10PerFhyo5_1Kani.T_Shz10PerFhyo5_1Kani(0)
        ' This is the table held inside dataResultDs itself, so the removal and addition below
        ' change the result dataset directly. dataResultDs must already be filled before this
        ' method runs.
        dataTable = dataResultDs.ShzVR030Fhyo5_3Kani.T_ShzVR030Fhyo5_3Kani
        ' The new row only takes the target table's schema here. It stays detached until it is
        ' added at the end, so every column not named in the dictionary keeps the table's
        ' default value. Once added, AcceptChanges marks it Unchanged rather than Added.
        Dim dataRowFhyo5_3Kani As ShzVR030Fhyo5_3KaniData.T_ShzVR030Fhyo5_3KaniRow _
            = dataTable.NewT_ShzVR030Fhyo5_3KaniRow()

        'フィールドセットを作成
        Dim columnNameDicVR030f1 As New Dictionary(Of String, String)    'KEY=移送先フィールド, VALUE=移送元フィールド
        ' Key is the destination column and value is the source column. Dictionary.Add throws
        ' ArgumentException on a repeated key, so each destination column may be listed only
        ' once. A source column could still feed several destinations. The names are plain
        ' strings, so a misspelled column is not caught at compile time.
        columnNameDicVR030f1.Add("JimushoID", "JimushoID")
        ' Together with JimushoID, these are the only two entries whose destination and source
        ' names are identical. Every other entry renames a Fhyo5_1 column to a Fhyo5_3 column. The
        ' two keys are copied like any other value, so the new row's keys match the source row's
        ' keys.
        columnNameDicVR030f1.Add("NaibuID", "NaibuID")
        ' Line numbers stay the same while the column letter shifts from D, E, F to A, B, C.
        ' For example, Fhyo5_1Kingaku1D goes to Fhyo5_3Kingaku1A and Fhyo5_1Kingaku1F goes to
        ' Fhyo5_3Kingaku1C. Each Kbn column follows the amount column it belongs to.
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku1A", "Fhyo5_1Kingaku1D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku1AKbn", "Fhyo5_1Kingaku1DKbn")
        ' Each Kbn key sits right after its amount so the A, AKbn, B, BKbn, C layout can be
        ' checked by eye. The dictionary does not depend on this order, because each destination
        ' is looked up by its key.
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku1B", "Fhyo5_1Kingaku1E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku1BKbn", "Fhyo5_1Kingaku1EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku1C", "Fhyo5_1Kingaku1F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku2A", "Fhyo5_1Kingaku2D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku2B", "Fhyo5_1Kingaku2E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku2C", "Fhyo5_1Kingaku2F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku3A", "Fhyo5_1Kingaku3D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku3B", "Fhyo5_1Kingaku3E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku3C", "Fhyo5_1Kingaku3F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku4A", "Fhyo5_1Kingaku4D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku4B", "Fhyo5_1Kingaku4E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku4C", "Fhyo5_1Kingaku4F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku5A", "Fhyo5_1Kingaku5D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku5B", "Fhyo5_1Kingaku5E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku5C", "Fhyo5_1Kingaku5F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku6A", "Fhyo5_1Kingaku6D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku6AKbn", "Fhyo5_1Kingaku6DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku6B", "Fhyo5_1Kingaku6E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku6BKbn", "Fhyo5_1Kingaku6EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku6C", "Fhyo5_1Kingaku6F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku7A", "Fhyo5_1Kingaku7D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku7B", "Fhyo5_1Kingaku7E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku7C", "Fhyo5_1Kingaku7F")
        ' The Wariai pair keeps the same D, E, F to A, B, C shift, so Fhyo5_1Kingaku7FWariai lands
        ' in Fhyo5_3Kingaku7CWariai. Its Kbn is keyed on the Wariai name rather than on the plain
        ' C amount.
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku7CWariai", "Fhyo5_1Kingaku7FWariai")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku7CWariaiKbn", "Fhyo5_1Kingaku7FWariaiKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku8A", "Fhyo5_1Kingaku8D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku8B", "Fhyo5_1Kingaku8E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku8C", "Fhyo5_1Kingaku8F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku8CWariai", "Fhyo5_1Kingaku8FWariai")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku8CWariaiKbn", "Fhyo5_1Kingaku8FWariaiKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku9A", "Fhyo5_1Kingaku9D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku9B", "Fhyo5_1Kingaku9E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku9C", "Fhyo5_1Kingaku9F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku9CWariai", "Fhyo5_1Kingaku9FWariai")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku9CWariaiKbn", "Fhyo5_1Kingaku9FWariaiKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku10A", "Fhyo5_1Kingaku10D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku10B", "Fhyo5_1Kingaku10E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku10C", "Fhyo5_1Kingaku10F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku10CWariai", "Fhyo5_1Kingaku10FWariai")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku10CWariaiKbn", "Fhyo5_1Kingaku10FWariaiKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku11A", "Fhyo5_1Kingaku11D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku11B", "Fhyo5_1Kingaku11E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku11C", "Fhyo5_1Kingaku11F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku11CWariai", "Fhyo5_1Kingaku11FWariai")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku11CWariaiKbn", "Fhyo5_1Kingaku11FWariaiKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku12A", "Fhyo5_1Kingaku12D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku12B", "Fhyo5_1Kingaku12E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku12C", "Fhyo5_1Kingaku12F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku12CWariai", "Fhyo5_1Kingaku12FWariai")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku12CWariaiKbn", "Fhyo5_1Kingaku12FWariaiKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku13A", "Fhyo5_1Kingaku13D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku13B", "Fhyo5_1Kingaku13E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku13C", "Fhyo5_1Kingaku13F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku14A", "Fhyo5_1Kingaku14D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku14AKbn", "Fhyo5_1Kingaku14DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku14B", "Fhyo5_1Kingaku14E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku14BKbn", "Fhyo5_1Kingaku14EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku14C", "Fhyo5_1Kingaku14F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku15A", "Fhyo5_1Kingaku15D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku15AKbn", "Fhyo5_1Kingaku15DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku15B", "Fhyo5_1Kingaku15E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku15BKbn", "Fhyo5_1Kingaku15EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku15C", "Fhyo5_1Kingaku15F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku16A", "Fhyo5_1Kingaku16D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku16AKbn", "Fhyo5_1Kingaku16DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku16B", "Fhyo5_1Kingaku16E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku16BKbn", "Fhyo5_1Kingaku16EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku16C", "Fhyo5_1Kingaku16F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku17A", "Fhyo5_1Kingaku17D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku17AKbn", "Fhyo5_1Kingaku17DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku17B", "Fhyo5_1Kingaku17E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku17BKbn", "Fhyo5_1Kingaku17EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku17C", "Fhyo5_1Kingaku17F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku18A", "Fhyo5_1Kingaku18D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku18AKbn", "Fhyo5_1Kingaku18DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku18B", "Fhyo5_1Kingaku18E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku18BKbn", "Fhyo5_1Kingaku18EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku18C", "Fhyo5_1Kingaku18F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku19A", "Fhyo5_1Kingaku19D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku19AKbn", "Fhyo5_1Kingaku19DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku19B", "Fhyo5_1Kingaku19E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku19BKbn", "Fhyo5_1Kingaku19EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku19C", "Fhyo5_1Kingaku19F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku20A", "Fhyo5_1Kingaku20D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku20AKbn", "Fhyo5_1Kingaku20DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku20B", "Fhyo5_1Kingaku20E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku20BKbn", "Fhyo5_1Kingaku20EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku20C", "Fhyo5_1Kingaku20F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku21A", "Fhyo5_1Kingaku21D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku21AKbn", "Fhyo5_1Kingaku21DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku21B", "Fhyo5_1Kingaku21E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku21BKbn", "Fhyo5_1Kingaku21EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku21CMinashi", "Fhyo5_1Kingaku21FMinashi")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku21C", "Fhyo5_1Kingaku21F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku22A", "Fhyo5_1Kingaku22D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku22AKbn", "Fhyo5_1Kingaku22DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku22B", "Fhyo5_1Kingaku22E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku22BKbn", "Fhyo5_1Kingaku22EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku22C", "Fhyo5_1Kingaku22F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku23A", "Fhyo5_1Kingaku23D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku23AKbn", "Fhyo5_1Kingaku23DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku23B", "Fhyo5_1Kingaku23E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku23BKbn", "Fhyo5_1Kingaku23EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku23C", "Fhyo5_1Kingaku23F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku24A", "Fhyo5_1Kingaku24D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku24AKbn", "Fhyo5_1Kingaku24DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku24B", "Fhyo5_1Kingaku24E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku24BKbn", "Fhyo5_1Kingaku24EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku24C", "Fhyo5_1Kingaku24F")
        ' Adding a line here means adding all of its members, Kbn entries included. Any column
        ' left out of the map is not copied and keeps its default in the new row.
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku25A", "Fhyo5_1Kingaku25D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku25AKbn", "Fhyo5_1Kingaku25DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku25B", "Fhyo5_1Kingaku25E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku25BKbn", "Fhyo5_1Kingaku25EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku25C", "Fhyo5_1Kingaku25F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku26A", "Fhyo5_1Kingaku26D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku26AKbn", "Fhyo5_1Kingaku26DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku26B", "Fhyo5_1Kingaku26E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku26BKbn", "Fhyo5_1Kingaku26EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku26C", "Fhyo5_1Kingaku26F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku27A", "Fhyo5_1Kingaku27D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku27AKbn", "Fhyo5_1Kingaku27DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku27B", "Fhyo5_1Kingaku27E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku27BKbn", "Fhyo5_1Kingaku27EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku27C", "Fhyo5_1Kingaku27F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku28A", "Fhyo5_1Kingaku28D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku28AKbn", "Fhyo5_1Kingaku28DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku28B", "Fhyo5_1Kingaku28E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku28BKbn", "Fhyo5_1Kingaku28EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku28C", "Fhyo5_1Kingaku28F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku29A", "Fhyo5_1Kingaku29D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku29AKbn", "Fhyo5_1Kingaku29DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku29B", "Fhyo5_1Kingaku29E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku29BKbn", "Fhyo5_1Kingaku29EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku29C", "Fhyo5_1Kingaku29F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku30A", "Fhyo5_1Kingaku30D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku30AKbn", "Fhyo5_1Kingaku30DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku30B", "Fhyo5_1Kingaku30E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku30BKbn", "Fhyo5_1Kingaku30EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku30C", "Fhyo5_1Kingaku30F")
        ' Each destination key must be unique. For example, adding Fhyo5_3Kingaku31B a second time
        ' with another source would throw at that Add, before CopyRowData runs. The method would
        ' then stop with no row copied and the target table unchanged.
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku31A", "Fhyo5_1Kingaku31D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku31AKbn", "Fhyo5_1Kingaku31DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku31B", "Fhyo5_1Kingaku31E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku31BKbn", "Fhyo5_1Kingaku31EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku31C", "Fhyo5_1Kingaku31F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku32A", "Fhyo5_1Kingaku32D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku32AKbn", "Fhyo5_1Kingaku32DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku32B", "Fhyo5_1Kingaku32E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku32BKbn", "Fhyo5_1Kingaku32EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku32C", "Fhyo5_1Kingaku32F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku33A", "Fhyo5_1Kingaku33D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku33AKbn", "Fhyo5_1Kingaku33DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku33B", "Fhyo5_1Kingaku33E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku33BKbn", "Fhyo5_1Kingaku33EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku33C", "Fhyo5_1Kingaku33F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku34A", "Fhyo5_1Kingaku34D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku34AKbn", "Fhyo5_1Kingaku34DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku34B", "Fhyo5_1Kingaku34E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku34BKbn", "Fhyo5_1Kingaku34EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku34C", "Fhyo5_1Kingaku34F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku35A", "Fhyo5_1Kingaku35D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku35AKbn", "Fhyo5_1Kingaku35DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku35B", "Fhyo5_1Kingaku35E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku35BKbn", "Fhyo5_1Kingaku35EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku35C", "Fhyo5_1Kingaku35F")
        ' The A and B amounts and their Kbn values stay paired by letter all the way down: AKbn
        ' always comes from DKbn and BKbn always from EKbn, on the same line number.
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku36A", "Fhyo5_1Kingaku36D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku36AKbn", "Fhyo5_1Kingaku36DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku36B", "Fhyo5_1Kingaku36E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku36BKbn", "Fhyo5_1Kingaku36EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku36C", "Fhyo5_1Kingaku36F")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku37A", "Fhyo5_1Kingaku37D")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku37AKbn", "Fhyo5_1Kingaku37DKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku37B", "Fhyo5_1Kingaku37E")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku37BKbn", "Fhyo5_1Kingaku37EKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Keisanshiki37C", "Fhyo5_1Keisanshiki37F")
        columnNameDicVR030f1.Add("Fhyo5_3Keisanshiki37CKbn", "Fhyo5_1Keisanshiki37FKbn")
        columnNameDicVR030f1.Add("Fhyo5_3Kingaku37C", "Fhyo5_1Kingaku37F")

        '１行レコードをセット
        CopyRowData(dataRowFhyo5_3Kani, dataRowFhyo5_1Kani, columnNameDicVR030f1, userContext.User.UserID)

        'pdfファイル作成時には０行目を削除しぶん１行レコードがずれて作成される事から、プレビュー時には合わせて0行目を削除する
        If 0 < dataTable.Rows.Count Then
            ' Only index 0 is removed, so the table ends with exactly one row only if it held
            ' at most one row beforehand. The check and removal must run before the new row is
            ' added. If they ran afterwards, an empty table would lose the row just built.
            ' RemoveAt takes the row out of the collection entirely rather than marking it
            ' Deleted, so AcceptChanges afterwards has no deleted row to resolve.
            dataTable.Rows.RemoveAt(0)
        End If

        'データセットへ追加
        dataTable.AddT_ShzVR030Fhyo5_3KaniRow(dataRowFhyo5_3Kani)

        '行追加をコミットする(DBコミットではない)
        dataTable.AcceptChanges()

    End Sub

#End Region

#End Region

#End Region


#End Region

#Region " イベント実行メソッド "
#End Region

End Class
