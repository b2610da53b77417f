' Converts the single working row of one form table in dataResultDs into a row of its counterpart
' form, in either direction between Fhyo2_1 and Fhyo2_3. Each method reads row 0 of the source
' table and builds a dictionary that pairs a destination column name with a source column name. It
' then hands both rows and the dictionary to CopyRowData to fill a new detached row. That row
' replaces the destination table's first row, and the table's changes are accepted. Both methods
' read and write the same dataResultDs, so the source form must already be loaded there before
' either is called.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data


Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

    '取得データ情報 2013/07/08

#Region "様式の変換ロジック"

    ''' <summary>Fhyo2_3の変換用データ生成</summary>
    Private Sub SetVR051Fhyo2_3IppanDataFromVR051Fhyo2_1Ippan(ByVal userContext As UserContextData)
        ' Row 0 is the only source row read. The table must hold at least one row, or this indexer
        ' throws before anything is built.
        Dim Fhyo2_1IppanRow As Data2005.ShzVR051Fhyo2_1IppanData.T_ShzVR051Fhyo2_1IppanRow = Me.dataResultDs.ShzVR051Fhyo2_1Ippan.T_ShzVR051Fhyo2_1Ippan(0)
        ' The destination table comes from the same dataResultDs, so the result lands where the
        ' opposite conversion reads its source.
        Dim Fhyo2_3IppanDataTable As Data2005.ShzVR051Fhyo2_3IppanData.T_ShzVR051Fhyo2_3IppanDataTable = Me.dataResultDs.ShzVR051Fhyo2_3Ippan.T_ShzVR051Fhyo2_3Ippan
        ' The new row has the table's schema but stays detached until the Add below, so if
        ' anything throws before then, the destination table is left as it was.
        Dim Fhyo2_3IppanRow As Data2005.ShzVR051Fhyo2_3IppanData.T_ShzVR051Fhyo2_3IppanRow = Fhyo2_3IppanDataTable.NewT_ShzVR051Fhyo2_3IppanRow

        ' Keys are Fhyo2_3 columns of the new row and values are Fhyo2_1 columns of the source
        ' row, matching the argument order of CopyRowData. Dictionary.Add throws on a repeated
        ' key, so each destination column may be listed only once.
        Dim CopyDic As New Dictionary(Of String, String)
        ' The identifying columns have the same name on both forms and are paired with themselves,
        ' so the replacement row keeps the keys of its source row.
        CopyDic.Add("JimushoID", "JimushoID")
        CopyDic.Add("NaibuID", "NaibuID")

        ' Columns D, E and F of Fhyo2_1 line up with A, B and C of Fhyo2_3 under the same Kingaku
        ' number. For example, Fhyo2_1Kingaku9E feeds Fhyo2_3Kingaku9B. Each Kbn column follows
        ' its amount column with the same letter shift.
        CopyDic.Add("Fhyo2_3Kingaku1A", "Fhyo2_1Kingaku1D")
        CopyDic.Add("Fhyo2_3Kingaku1AKbn", "Fhyo2_1Kingaku1DKbn")
        CopyDic.Add("Fhyo2_3Kingaku1B", "Fhyo2_1Kingaku1E")
        CopyDic.Add("Fhyo2_3Kingaku1BKbn", "Fhyo2_1Kingaku1EKbn")
        CopyDic.Add("Fhyo2_3Kingaku1C", "Fhyo2_1Kingaku1F")
        ' Kingaku2 through Kingaku7 carry only the third column, F into C, with no A, B or Kbn
        ' pairs.
        CopyDic.Add("Fhyo2_3Kingaku2C", "Fhyo2_1Kingaku2F")
        CopyDic.Add("Fhyo2_3Kingaku3C", "Fhyo2_1Kingaku3F")
        CopyDic.Add("Fhyo2_3Kingaku4C", "Fhyo2_1Kingaku4F")
        CopyDic.Add("Fhyo2_3Kingaku5C", "Fhyo2_1Kingaku5F")
        CopyDic.Add("Fhyo2_3Kingaku6C", "Fhyo2_1Kingaku6F")
        CopyDic.Add("Fhyo2_3Kingaku7C", "Fhyo2_1Kingaku7F")
        ' Number 8 has no Kingaku pair. The rate and its Kbn column have the same name on both
        ' forms and stand in its place.
        CopyDic.Add("KazeiUriageRate", "KazeiUriageRate")
        CopyDic.Add("KazeiUriageRateKbn", "KazeiUriageRateKbn")
        CopyDic.Add("Fhyo2_3Kingaku9A", "Fhyo2_1Kingaku9D")
        CopyDic.Add("Fhyo2_3Kingaku9AKbn", "Fhyo2_1Kingaku9DKbn")
        CopyDic.Add("Fhyo2_3Kingaku9B", "Fhyo2_1Kingaku9E")
        CopyDic.Add("Fhyo2_3Kingaku9BKbn", "Fhyo2_1Kingaku9EKbn")
        CopyDic.Add("Fhyo2_3Kingaku9C", "Fhyo2_1Kingaku9F")
        CopyDic.Add("Fhyo2_3Kingaku10A", "Fhyo2_1Kingaku10D")
        CopyDic.Add("Fhyo2_3Kingaku10AKbn", "Fhyo2_1Kingaku10DKbn")
        CopyDic.Add("Fhyo2_3Kingaku10B", "Fhyo2_1Kingaku10E")
        CopyDic.Add("Fhyo2_3Kingaku10BKbn", "Fhyo2_1Kingaku10EKbn")
        CopyDic.Add("Fhyo2_3Kingaku10C", "Fhyo2_1Kingaku10F")
        CopyDic.Add("Fhyo2_3Kingaku11A", "Fhyo2_1Kingaku11D")
        CopyDic.Add("Fhyo2_3Kingaku11AKbn", "Fhyo2_1Kingaku11DKbn")
        CopyDic.Add("Fhyo2_3Kingaku11B", "Fhyo2_1Kingaku11E")
        CopyDic.Add("Fhyo2_3Kingaku11BKbn", "Fhyo2_1Kingaku11EKbn")
        CopyDic.Add("Fhyo2_3Kingaku11C", "Fhyo2_1Kingaku11F")
        CopyDic.Add("Fhyo2_3Kingaku12A", "Fhyo2_1Kingaku12D")
        CopyDic.Add("Fhyo2_3Kingaku12AKbn", "Fhyo2_1Kingaku12DKbn")
        CopyDic.Add("Fhyo2_3Kingaku12B", "Fhyo2_1Kingaku12E")
        CopyDic.Add("Fhyo2_3Kingaku12BKbn", "Fhyo2_1Kingaku12EKbn")
        CopyDic.Add("Fhyo2_3Kingaku12C", "Fhyo2_1Kingaku12F")
        ' Kingaku13 has no A column, and its B column has no Kbn pair, unlike its neighbours.
        CopyDic.Add("Fhyo2_3Kingaku13B", "Fhyo2_1Kingaku13E")
        CopyDic.Add("Fhyo2_3Kingaku13C", "Fhyo2_1Kingaku13F")
        ' Kingaku14 also starts at B, but it does carry the B Kbn pair.
        CopyDic.Add("Fhyo2_3Kingaku14B", "Fhyo2_1Kingaku14E")
        CopyDic.Add("Fhyo2_3Kingaku14BKbn", "Fhyo2_1Kingaku14EKbn")
        CopyDic.Add("Fhyo2_3Kingaku14C", "Fhyo2_1Kingaku14F")

        ' Kingaku15 through Kingaku25 pair A, B and C only, without Kbn columns.
        CopyDic.Add("Fhyo2_3Kingaku15A", "Fhyo2_1Kingaku15D")
        CopyDic.Add("Fhyo2_3Kingaku15B", "Fhyo2_1Kingaku15E")
        CopyDic.Add("Fhyo2_3Kingaku15C", "Fhyo2_1Kingaku15F")
        CopyDic.Add("Fhyo2_3Kingaku16A", "Fhyo2_1Kingaku16D")
        CopyDic.Add("Fhyo2_3Kingaku16B", "Fhyo2_1Kingaku16E")
        CopyDic.Add("Fhyo2_3Kingaku16C", "Fhyo2_1Kingaku16F")
        CopyDic.Add("Fhyo2_3Kingaku17A", "Fhyo2_1Kingaku17D")
        CopyDic.Add("Fhyo2_3Kingaku17B", "Fhyo2_1Kingaku17E")
        CopyDic.Add("Fhyo2_3Kingaku17C", "Fhyo2_1Kingaku17F")
        CopyDic.Add("Fhyo2_3Kingaku18A", "Fhyo2_1Kingaku18D")
        CopyDic.Add("Fhyo2_3Kingaku18B", "Fhyo2_1Kingaku18E")
        CopyDic.Add("Fhyo2_3Kingaku18C", "Fhyo2_1Kingaku18F")
        CopyDic.Add("Fhyo2_3Kingaku19A", "Fhyo2_1Kingaku19D")
        CopyDic.Add("Fhyo2_3Kingaku19B", "Fhyo2_1Kingaku19E")
        CopyDic.Add("Fhyo2_3Kingaku19C", "Fhyo2_1Kingaku19F")
        CopyDic.Add("Fhyo2_3Kingaku20A", "Fhyo2_1Kingaku20D")
        CopyDic.Add("Fhyo2_3Kingaku20B", "Fhyo2_1Kingaku20E")
        CopyDic.Add("Fhyo2_3Kingaku20C", "Fhyo2_1Kingaku20F")
        CopyDic.Add("Fhyo2_3Kingaku21A", "Fhyo2_1Kingaku21D")
        CopyDic.Add("Fhyo2_3Kingaku21B", "Fhyo2_1Kingaku21E")
        CopyDic.Add("Fhyo2_3Kingaku21C", "Fhyo2_1Kingaku21F")
        CopyDic.Add("Fhyo2_3Kingaku22A", "Fhyo2_1Kingaku22D")
        CopyDic.Add("Fhyo2_3Kingaku22B", "Fhyo2_1Kingaku22E")
        CopyDic.Add("Fhyo2_3Kingaku22C", "Fhyo2_1Kingaku22F")
        CopyDic.Add("Fhyo2_3Kingaku23A", "Fhyo2_1Kingaku23D")
        CopyDic.Add("Fhyo2_3Kingaku23B", "Fhyo2_1Kingaku23E")
        CopyDic.Add("Fhyo2_3Kingaku23C", "Fhyo2_1Kingaku23F")
        CopyDic.Add("Fhyo2_3Kingaku24A", "Fhyo2_1Kingaku24D")
        CopyDic.Add("Fhyo2_3Kingaku24B", "Fhyo2_1Kingaku24E")
        CopyDic.Add("Fhyo2_3Kingaku24C", "Fhyo2_1Kingaku24F")
        CopyDic.Add("Fhyo2_3Kingaku25A", "Fhyo2_1Kingaku25D")
        CopyDic.Add("Fhyo2_3Kingaku25B", "Fhyo2_1Kingaku25E")
        CopyDic.Add("Fhyo2_3Kingaku25C", "Fhyo2_1Kingaku25F")
        ' Kingaku26 and Kingaku27 again carry Kbn pairs for A and B, while Kingaku28 below does
        ' not.
        CopyDic.Add("Fhyo2_3Kingaku26A", "Fhyo2_1Kingaku26D")
        CopyDic.Add("Fhyo2_3Kingaku26AKbn", "Fhyo2_1Kingaku26DKbn")
        CopyDic.Add("Fhyo2_3Kingaku26B", "Fhyo2_1Kingaku26E")
        CopyDic.Add("Fhyo2_3Kingaku26BKbn", "Fhyo2_1Kingaku26EKbn")
        CopyDic.Add("Fhyo2_3Kingaku26C", "Fhyo2_1Kingaku26F")
        CopyDic.Add("Fhyo2_3Kingaku27A", "Fhyo2_1Kingaku27D")
        CopyDic.Add("Fhyo2_3Kingaku27AKbn", "Fhyo2_1Kingaku27DKbn")
        CopyDic.Add("Fhyo2_3Kingaku27B", "Fhyo2_1Kingaku27E")
        CopyDic.Add("Fhyo2_3Kingaku27BKbn", "Fhyo2_1Kingaku27EKbn")
        CopyDic.Add("Fhyo2_3Kingaku27C", "Fhyo2_1Kingaku27F")
        CopyDic.Add("Fhyo2_3Kingaku28A", "Fhyo2_1Kingaku28D")
        CopyDic.Add("Fhyo2_3Kingaku28B", "Fhyo2_1Kingaku28E")
        CopyDic.Add("Fhyo2_3Kingaku28C", "Fhyo2_1Kingaku28F")
        ' The last pair keeps the same suffix on both forms and only the prefix changes.
        CopyDic.Add("Fhyo2_3MenzeiUriage", "Fhyo2_1MenzeiUriage")

        ' CopyRowData fills the new row from the source row using the pairs above, and the user ID
        ' is passed along with them. Both userContext and its User are dereferenced here, so
        ' neither may be Nothing.
        CopyRowData(Fhyo2_3IppanRow, Fhyo2_1IppanRow, CopyDic, userContext.User.UserID)


        'データを削除してから追加する。
        If 0 < Fhyo2_3IppanDataTable.Rows.Count Then
            ' Only index 0 is removed, so at most one existing row is dropped. On an empty table
            ' this step is skipped and the new row simply becomes the first.
            Fhyo2_3IppanDataTable.Rows.RemoveAt(0)
        End If
        ' When the table held one row before, adding after the removal leaves the new row at index
        ' 0. That is the row the opposite conversion reads.
        Fhyo2_3IppanDataTable.AddT_ShzVR051Fhyo2_3IppanRow(Fhyo2_3IppanRow)
        ' AcceptChanges sets the added row's state to Unchanged, so afterwards the table no longer
        ' reports it as an insertion.
        Fhyo2_3IppanDataTable.AcceptChanges()
    End Sub

    ''' <summary>Fhyo2_1の変換用データ生成</summary>
    Private Sub SetVR051Fhyo2_1IppanDataFromVR051Fhyo2_3Ippan(ByVal userContext As UserContextData)
        ' The roles are reversed here: the source is row 0 of the Fhyo2_3 table, which must exist.
        ' SetVR051Fhyo2_3IppanDataFromVR051Fhyo2_1Ippan leaves one there.
        Dim Fhyo2_3IppanRow As Data2005.ShzVR051Fhyo2_3IppanData.T_ShzVR051Fhyo2_3IppanRow = Me.dataResultDs.ShzVR051Fhyo2_3Ippan.T_ShzVR051Fhyo2_3Ippan(0)
        Dim Fhyo2_1IppanDataTable As Data2005.ShzVR051Fhyo2_1IppanData.T_ShzVR051Fhyo2_1IppanDataTable = Me.dataResultDs.ShzVR051Fhyo2_1Ippan.T_ShzVR051Fhyo2_1Ippan
        ' As in the other direction, the row stays detached until the Add below.
        Dim Fhyo2_1IppanRow As Data2005.ShzVR051Fhyo2_1IppanData.T_ShzVR051Fhyo2_1IppanRow = Fhyo2_1IppanDataTable.NewT_ShzVR051Fhyo2_1IppanRow

        ' Every Fhyo2_3-to-Fhyo2_1 pair here is the reverse of a pair above, so A, B and C flow
        ' back into D, E and F. A round trip through both methods names the same column at both
        ' ends for every D, E and F column.
        Dim CopyDic As New Dictionary(Of String, String)
        CopyDic.Add("JimushoID", "JimushoID")
        CopyDic.Add("NaibuID", "NaibuID")

        ' Each X column of Fhyo2_1 has no Fhyo2_3 counterpart and is listed with an empty string
        ' as its source. These entries exist only in this direction, since the method above never
        ' names an X column.
        CopyDic.Add("Fhyo2_1Kingaku1X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku1D", "Fhyo2_3Kingaku1A")
        CopyDic.Add("Fhyo2_1Kingaku1DKbn", "Fhyo2_3Kingaku1AKbn")
        CopyDic.Add("Fhyo2_1Kingaku1E", "Fhyo2_3Kingaku1B")
        CopyDic.Add("Fhyo2_1Kingaku1EKbn", "Fhyo2_3Kingaku1BKbn")
        CopyDic.Add("Fhyo2_1Kingaku1F", "Fhyo2_3Kingaku1C")
        CopyDic.Add("Fhyo2_1Kingaku2F", "Fhyo2_3Kingaku2C")
        CopyDic.Add("Fhyo2_1Kingaku3F", "Fhyo2_3Kingaku3C")
        CopyDic.Add("Fhyo2_1Kingaku4F", "Fhyo2_3Kingaku4C")
        CopyDic.Add("Fhyo2_1Kingaku5F", "Fhyo2_3Kingaku5C")
        CopyDic.Add("Fhyo2_1Kingaku6F", "Fhyo2_3Kingaku6C")
        CopyDic.Add("Fhyo2_1Kingaku7F", "Fhyo2_3Kingaku7C")
        ' As in the other direction, number 8 is carried by the shared rate columns rather than by
        ' a Kingaku pair.
        CopyDic.Add("KazeiUriageRate", "KazeiUriageRate")
        CopyDic.Add("KazeiUriageRateKbn", "KazeiUriageRateKbn")
        ' From Kingaku9 on, each number gets an X entry before its D, E and F pairs, while
        ' Kingaku2 through Kingaku7 above get none.
        CopyDic.Add("Fhyo2_1Kingaku9X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku9D", "Fhyo2_3Kingaku9A")
        CopyDic.Add("Fhyo2_1Kingaku9DKbn", "Fhyo2_3Kingaku9AKbn")
        CopyDic.Add("Fhyo2_1Kingaku9E", "Fhyo2_3Kingaku9B")
        CopyDic.Add("Fhyo2_1Kingaku9EKbn", "Fhyo2_3Kingaku9BKbn")
        CopyDic.Add("Fhyo2_1Kingaku9F", "Fhyo2_3Kingaku9C")
        CopyDic.Add("Fhyo2_1Kingaku10X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku10D", "Fhyo2_3Kingaku10A")
        CopyDic.Add("Fhyo2_1Kingaku10DKbn", "Fhyo2_3Kingaku10AKbn")
        CopyDic.Add("Fhyo2_1Kingaku10E", "Fhyo2_3Kingaku10B")
        CopyDic.Add("Fhyo2_1Kingaku10EKbn", "Fhyo2_3Kingaku10BKbn")
        CopyDic.Add("Fhyo2_1Kingaku10F", "Fhyo2_3Kingaku10C")
        CopyDic.Add("Fhyo2_1Kingaku11X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku11D", "Fhyo2_3Kingaku11A")
        CopyDic.Add("Fhyo2_1Kingaku11DKbn", "Fhyo2_3Kingaku11AKbn")
        CopyDic.Add("Fhyo2_1Kingaku11E", "Fhyo2_3Kingaku11B")
        CopyDic.Add("Fhyo2_1Kingaku11EKbn", "Fhyo2_3Kingaku11BKbn")
        CopyDic.Add("Fhyo2_1Kingaku11F", "Fhyo2_3Kingaku11C")
        CopyDic.Add("Fhyo2_1Kingaku12X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku12D", "Fhyo2_3Kingaku12A")
        CopyDic.Add("Fhyo2_1Kingaku12DKbn", "Fhyo2_3Kingaku12AKbn")
        CopyDic.Add("Fhyo2_1Kingaku12E", "Fhyo2_3Kingaku12B")
        CopyDic.Add("Fhyo2_1Kingaku12EKbn", "Fhyo2_3Kingaku12BKbn")
        CopyDic.Add("Fhyo2_1Kingaku12F", "Fhyo2_3Kingaku12C")
        ' Kingaku13 keeps its X entry but, with no A column on Fhyo2_3, gets no D entry.
        CopyDic.Add("Fhyo2_1Kingaku13X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku13E", "Fhyo2_3Kingaku13B")
        CopyDic.Add("Fhyo2_1Kingaku13F", "Fhyo2_3Kingaku13C")
        ' Kingaku14 follows the same pattern as Kingaku13, adding only the E Kbn pair.
        CopyDic.Add("Fhyo2_1Kingaku14X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku14E", "Fhyo2_3Kingaku14B")
        CopyDic.Add("Fhyo2_1Kingaku14EKbn", "Fhyo2_3Kingaku14BKbn")
        CopyDic.Add("Fhyo2_1Kingaku14F", "Fhyo2_3Kingaku14C")

        ' Kingaku15 through Kingaku28 each list X, D, E and F, with Kbn pairs only on Kingaku26
        ' and Kingaku27.
        CopyDic.Add("Fhyo2_1Kingaku15X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku15D", "Fhyo2_3Kingaku15A")
        CopyDic.Add("Fhyo2_1Kingaku15E", "Fhyo2_3Kingaku15B")
        CopyDic.Add("Fhyo2_1Kingaku15F", "Fhyo2_3Kingaku15C")
        CopyDic.Add("Fhyo2_1Kingaku16X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku16D", "Fhyo2_3Kingaku16A")
        CopyDic.Add("Fhyo2_1Kingaku16E", "Fhyo2_3Kingaku16B")
        CopyDic.Add("Fhyo2_1Kingaku16F", "Fhyo2_3Kingaku16C")
        CopyDic.Add("Fhyo2_1Kingaku17X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku17D", "Fhyo2_3Kingaku17A")
        CopyDic.Add("Fhyo2_1Kingaku17E", "Fhyo2_3Kingaku17B")
        CopyDic.Add("Fhyo2_1Kingaku17F", "Fhyo2_3Kingaku17C")
        CopyDic.Add("Fhyo2_1Kingaku18X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku18D", "Fhyo2_3Kingaku18A")
        CopyDic.Add("Fhyo2_1Kingaku18E", "Fhyo2_3Kingaku18B")
        CopyDic.Add("Fhyo2_1Kingaku18F", "Fhyo2_3Kingaku18C")
        CopyDic.Add("Fhyo2_1Kingaku19X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku19D", "Fhyo2_3Kingaku19A")
        CopyDic.Add("Fhyo2_1Kingaku19E", "Fhyo2_3Kingaku19B")
        CopyDic.Add("Fhyo2_1Kingaku19F", "Fhyo2_3Kingaku19C")
        CopyDic.Add("Fhyo2_1Kingaku20X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku20D", "Fhyo2_3Kingaku20A")
        CopyDic.Add("Fhyo2_1Kingaku20E", "Fhyo2_3Kingaku20B")
        CopyDic.Add("Fhyo2_1Kingaku20F", "Fhyo2_3Kingaku20C")
        CopyDic.Add("Fhyo2_1Kingaku21X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku21D", "Fhyo2_3Kingaku21A")
        CopyDic.Add("Fhyo2_1Kingaku21E", "Fhyo2_3Kingaku21B")
        CopyDic.Add("Fhyo2_1Kingaku21F", "Fhyo2_3Kingaku21C")
        CopyDic.Add("Fhyo2_1Kingaku22X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku22D", "Fhyo2_3Kingaku22A")
        CopyDic.Add("Fhyo2_1Kingaku22E", "Fhyo2_3Kingaku22B")
        CopyDic.Add("Fhyo2_1Kingaku22F", "Fhyo2_3Kingaku22C")
        CopyDic.Add("Fhyo2_1Kingaku23X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku23D", "Fhyo2_3Kingaku23A")
        CopyDic.Add("Fhyo2_1Kingaku23E", "Fhyo2_3Kingaku23B")
        CopyDic.Add("Fhyo2_1Kingaku23F", "Fhyo2_3Kingaku23C")
        CopyDic.Add("Fhyo2_1Kingaku24X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku24D", "Fhyo2_3Kingaku24A")
        CopyDic.Add("Fhyo2_1Kingaku24E", "Fhyo2_3Kingaku24B")
        CopyDic.Add("Fhyo2_1Kingaku24F", "Fhyo2_3Kingaku24C")
        CopyDic.Add("Fhyo2_1Kingaku25X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku25D", "Fhyo2_3Kingaku25A")
        CopyDic.Add("Fhyo2_1Kingaku25E", "Fhyo2_3Kingaku25B")
        CopyDic.Add("Fhyo2_1Kingaku25F", "Fhyo2_3Kingaku25C")
        CopyDic.Add("Fhyo2_1Kingaku26X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku26D", "Fhyo2_3Kingaku26A")
        CopyDic.Add("Fhyo2_1Kingaku26DKbn", "Fhyo2_3Kingaku26AKbn")
        CopyDic.Add("Fhyo2_1Kingaku26E", "Fhyo2_3Kingaku26B")
        CopyDic.Add("Fhyo2_1Kingaku26EKbn", "Fhyo2_3Kingaku26BKbn")
        CopyDic.Add("Fhyo2_1Kingaku26F", "Fhyo2_3Kingaku26C")
        CopyDic.Add("Fhyo2_1Kingaku27X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku27D", "Fhyo2_3Kingaku27A")
        CopyDic.Add("Fhyo2_1Kingaku27DKbn", "Fhyo2_3Kingaku27AKbn")
        CopyDic.Add("Fhyo2_1Kingaku27E", "Fhyo2_3Kingaku27B")
        CopyDic.Add("Fhyo2_1Kingaku27EKbn", "Fhyo2_3Kingaku27BKbn")
        CopyDic.Add("Fhyo2_1Kingaku27F", "Fhyo2_3Kingaku27C")
        CopyDic.Add("Fhyo2_1Kingaku28X", String.Empty)
        CopyDic.Add("Fhyo2_1Kingaku28D", "Fhyo2_3Kingaku28A")
        CopyDic.Add("Fhyo2_1Kingaku28E", "Fhyo2_3Kingaku28B")
        CopyDic.Add("Fhyo2_1Kingaku28F", "Fhyo2_3Kingaku28C")
        ' This is the only entry after Kingaku28, and it is the reverse of the last pair in the
        ' method above.
        CopyDic.Add("Fhyo2_1MenzeiUriage", "Fhyo2_3MenzeiUriage")

        ' This is the same call as in the other direction with the row roles reversed: the new
        ' Fhyo2_1 row is filled from the stored Fhyo2_3 row.
        CopyRowData(Fhyo2_1IppanRow, Fhyo2_3IppanRow, CopyDic, userContext.User.UserID)


        'データを削除してから追加する。
        If 0 < Fhyo2_1IppanDataTable.Rows.Count Then
            ' As above, only the first existing row is dropped, so a table holding more than one
            ' row keeps the rest after this step.
            Fhyo2_1IppanDataTable.Rows.RemoveAt(0)
        End If
        ' The new row becomes the table's last row, which is index 0 whenever the table held at
        ' most one row before.
        Fhyo2_1IppanDataTable.AddT_ShzVR051Fhyo2_1IppanRow(Fhyo2_1IppanRow)
        ' Accepting changes leaves the new row Unchanged, the same state the other method leaves
        ' the Fhyo2_3 row in.
        Fhyo2_1IppanDataTable.AcceptChanges()
    End Sub

#End Region

End Class
