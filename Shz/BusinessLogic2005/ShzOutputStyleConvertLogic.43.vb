Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data


Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase


#Region "１０％（旧税率用：耕作控除有）消費税率・地方消費税率の調整措置分の計算用　令和８改正"

#Region "様式3-2-2付表1-3（一般）"

    ''' <summary>
    ''' VR030様式3-2-2付表1-3（一般）の１０％の数値に更新します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <remarks></remarks>
    Private Sub SetVR030Fhyo1_3IppanDataFrom10PerFhyo1_1Ippan(ByVal userContext As UserContextData)

        Dim tempRow As ShzVR030Fhyo1_3IppanData.T_ShzVR030Fhyo1_3IppanRow
        'CopyRowDataのパラメータのDirectionaryを作成する為の変数
        Dim paramDic As Dictionary(Of String, String)
        ' Reference to the 1-3 table inside dataResultDs itself, so the row swap below changes the
        ' shared dataset that Set10PerFhyo1_1IppanDataFromVR030Fhyo1_3Ippan later reads.
        Dim targetTable As ShzVR030Fhyo1_3IppanData.T_ShzVR030Fhyo1_3IppanDataTable

        ' Declared as a plain DataRow, so the source is handed over untyped and its columns are
        ' reached only through the names listed as values in paramDic.
        Dim copyFromRow As DataRow

        ' Only the first row of the 10% table is read. If that table is empty, this index throws
        ' before the target table is touched.
        copyFromRow = dataResultDs.Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0)

        targetTable = dataResultDs.ShzVR030Fhyo1_3Ippan.T_ShzVR030Fhyo1_3Ippan
        ' NewT_ShzVR030Fhyo1_3IppanRow gives a row with this table's columns, but the row is not
        ' yet in Rows, so Rows.Count stays the same until the add below.
        tempRow = targetTable.NewT_ShzVR030Fhyo1_3IppanRow()

        'データコピー元のパラメータを作成。
        paramDic = New Dictionary(Of String, String)
        ' Each key is a column of the new row and each value is a column of the source row.
        ' Dictionary.Add throws on a repeated key, so each target column may be listed only once.
        paramDic.Add("JimushoID", "JimushoID")
        ' JimushoID and NaibuID are copied under the same names, so the replacement row carries
        ' the source row's identifiers.
        paramDic.Add("NaibuID", "NaibuID")
        ' 1-3 columns A, B and C take the 1-1 columns D, E and F of the same line. For example, 1A
        ' is filled from 1D. The 1-1 X column is not read.
        paramDic.Add("Fhyo1_3Kingaku1A", "Fhyo1_1Kingaku1D")
        ' Kbn columns follow the same letter shift as their amounts: 1AKbn takes 1DKbn, and 1BKbn
        ' takes 1EKbn.
        paramDic.Add("Fhyo1_3Kingaku1AKbn", "Fhyo1_1Kingaku1DKbn")
        paramDic.Add("Fhyo1_3Kingaku1B", "Fhyo1_1Kingaku1E")
        paramDic.Add("Fhyo1_3Kingaku1BKbn", "Fhyo1_1Kingaku1EKbn")
        paramDic.Add("Fhyo1_3Kingaku1C", "Fhyo1_1Kingaku1F")
        paramDic.Add("Fhyo1_3Kingaku1_1A", "Fhyo1_1Kingaku1_1D")
        paramDic.Add("Fhyo1_3Kingaku1_1AKbn", "Fhyo1_1Kingaku1_1DKbn")
        paramDic.Add("Fhyo1_3Kingaku1_1B", "Fhyo1_1Kingaku1_1E")
        paramDic.Add("Fhyo1_3Kingaku1_1BKbn", "Fhyo1_1Kingaku1_1EKbn")
        paramDic.Add("Fhyo1_3Kingaku1_1C", "Fhyo1_1Kingaku1_1F")
        paramDic.Add("Fhyo1_3Kingaku1_2B", "Fhyo1_1Kingaku1_2E")
        paramDic.Add("Fhyo1_3Kingaku1_2BKbn", "Fhyo1_1Kingaku1_2EKbn")
        paramDic.Add("Fhyo1_3Kingaku1_2C", "Fhyo1_1Kingaku1_2F")
        paramDic.Add("Fhyo1_3Kingaku2A", "Fhyo1_1Kingaku2D")
        paramDic.Add("Fhyo1_3Kingaku2AKbn", "Fhyo1_1Kingaku2DKbn")
        paramDic.Add("Fhyo1_3Kingaku2B", "Fhyo1_1Kingaku2E")
        paramDic.Add("Fhyo1_3Kingaku2BKbn", "Fhyo1_1Kingaku2EKbn")
        paramDic.Add("Fhyo1_3Kingaku2C", "Fhyo1_1Kingaku2F")
        paramDic.Add("Fhyo1_3Kingaku3A", "Fhyo1_1Kingaku3D")
        paramDic.Add("Fhyo1_3Kingaku3AKbn", "Fhyo1_1Kingaku3DKbn")
        paramDic.Add("Fhyo1_3Kingaku3B", "Fhyo1_1Kingaku3E")
        paramDic.Add("Fhyo1_3Kingaku3BKbn", "Fhyo1_1Kingaku3EKbn")
        paramDic.Add("Fhyo1_3Kingaku3C", "Fhyo1_1Kingaku3F")
        paramDic.Add("Fhyo1_3Kingaku4A", "Fhyo1_1Kingaku4D")
        paramDic.Add("Fhyo1_3Kingaku4AKbn", "Fhyo1_1Kingaku4DKbn")
        paramDic.Add("Fhyo1_3Kingaku4B", "Fhyo1_1Kingaku4E")
        paramDic.Add("Fhyo1_3Kingaku4BKbn", "Fhyo1_1Kingaku4EKbn")
        paramDic.Add("Fhyo1_3Kingaku4C", "Fhyo1_1Kingaku4F")
        paramDic.Add("Fhyo1_3Kingaku5A", "Fhyo1_1Kingaku5D")
        paramDic.Add("Fhyo1_3Kingaku5AKbn", "Fhyo1_1Kingaku5DKbn")
        paramDic.Add("Fhyo1_3Kingaku5B", "Fhyo1_1Kingaku5E")
        paramDic.Add("Fhyo1_3Kingaku5BKbn", "Fhyo1_1Kingaku5EKbn")
        paramDic.Add("Fhyo1_3Kingaku5C", "Fhyo1_1Kingaku5F")
        paramDic.Add("Fhyo1_3Kingaku5_1A", "Fhyo1_1Kingaku5_1D")
        paramDic.Add("Fhyo1_3Kingaku5_1B", "Fhyo1_1Kingaku5_1E")
        paramDic.Add("Fhyo1_3Kingaku5_1C", "Fhyo1_1Kingaku5_1F")
        paramDic.Add("Fhyo1_3Kingaku5_2B", "Fhyo1_1Kingaku5_2E")
        paramDic.Add("Fhyo1_3Kingaku5_2C", "Fhyo1_1Kingaku5_2F")
        paramDic.Add("Fhyo1_3Kingaku6A", "Fhyo1_1Kingaku6D")
        paramDic.Add("Fhyo1_3Kingaku6B", "Fhyo1_1Kingaku6E")
        paramDic.Add("Fhyo1_3Kingaku6C", "Fhyo1_1Kingaku6F")
        paramDic.Add("Fhyo1_3Kingaku7A", "Fhyo1_1Kingaku7D")
        paramDic.Add("Fhyo1_3Kingaku7B", "Fhyo1_1Kingaku7E")
        paramDic.Add("Fhyo1_3Kingaku7C", "Fhyo1_1Kingaku7F")
        paramDic.Add("Fhyo1_3Kingaku8C", "Fhyo1_1Kingaku8F")
        paramDic.Add("Fhyo1_3Kingaku9C", "Fhyo1_1Kingaku9F")
        paramDic.Add("Fhyo1_3Kingaku10C", "Fhyo1_1Kingaku11E")
        paramDic.Add("Fhyo1_3Kingaku10CKbn", "Fhyo1_1Kingaku11EKbn")
        paramDic.Add("Fhyo1_3Kingaku11C", "Fhyo1_1Kingaku12E")
        paramDic.Add("Fhyo1_3Kingaku11CKbn", "Fhyo1_1Kingaku12EKbn")
        paramDic.Add("Fhyo1_3Kingaku12C", "Fhyo1_1Kingaku14F")
        paramDic.Add("Fhyo1_3Kingaku13C", "Fhyo1_1Kingaku15F")

        ' tempRow is filled while it still belongs to no table. A failure here therefore leaves
        ' the existing target row in place.
        CopyRowData(tempRow, copyFromRow, paramDic, userContext.User.UserID)

        ' Only the row at index 0 is removed, so the table is expected to hold at most one row.
        ' After the add, the copy sits at index 0, the row that the opposite conversion reads.
        If targetTable.Rows.Count > 0 Then
            targetTable.Rows.RemoveAt(0)
        End If

        ' Because the removal happens first, an exception from this add leaves the table with
        ' neither the old row nor the copy.
        targetTable.AddT_ShzVR030Fhyo1_3IppanRow(tempRow)
        ' Rows.RemoveAt drops the old row without marking it Deleted, and AcceptChanges leaves the
        ' new row Unchanged. A DataAdapter update would therefore write neither change, so the
        ' result lives only in dataResultDs.
        targetTable.AcceptChanges()

    End Sub

    ''' <summary>
    ''' １０％の数値から更新
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <remarks></remarks>
    Private Sub Set10PerFhyo1_1IppanDataFromVR030Fhyo1_3Ippan(ByVal userContext As UserContextData)

        ' Typed row of the 1-1 table, filled while detached, as in the opposite conversion.
        Dim tempRow As Shz10PerFhyo1_1IppanData.T_Shz10PerFhyo1_1IppanRow
        'CopyRowDataのパラメータのDirectionaryを作成する為の変数
        Dim paramDic As Dictionary(Of String, String)
        Dim targetTable As Shz10PerFhyo1_1IppanData.T_Shz10PerFhyo1_1IppanDataTable

        ' Plain DataRow from the 1-3 table. The values in paramDic below are 1-3 column names.
        Dim copyFromRow As DataRow

        ' Only the first row of the 1-3 table is read. If it is empty, this index throws and the
        ' 1-1 table is left unchanged.
        copyFromRow = dataResultDs.ShzVR030Fhyo1_3Ippan.T_ShzVR030Fhyo1_3Ippan(0)

        ' This is the same 1-1 table that SetVR030Fhyo1_3IppanDataFrom10PerFhyo1_1Ippan reads.
        ' Running both conversions in turn replaces the 1-1 row with data that has passed through
        ' 1-3.
        targetTable = dataResultDs.Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan
        tempRow = targetTable.NewT_Shz10PerFhyo1_1IppanRow()

        'データコピー元のパラメータを作成。
        paramDic = New Dictionary(Of String, String)
        ' Identifiers are copied unchanged in both directions, so a round trip keeps JimushoID and
        ' NaibuID.
        paramDic.Add("JimushoID", "JimushoID")
        paramDic.Add("NaibuID", "NaibuID")
        ' Here the keys are 1-1 columns and the values are 1-3 columns, the mirror of
        ' SetVR030Fhyo1_3IppanDataFrom10PerFhyo1_1Ippan. 1-1 columns with no 1-3 counterpart, such
        ' as every X column, are listed with an empty source name instead of being left out.
        paramDic.Add("Fhyo1_1Kingaku1X", String.Empty)
        ' Mapped values survive a round trip: 1-1 1D goes to 1-3 1A and comes back to 1D. Columns
        ' listed with an empty source, such as 1X, have no 1-3 column to come back from.
        paramDic.Add("Fhyo1_1Kingaku1D", "Fhyo1_3Kingaku1A")
        paramDic.Add("Fhyo1_1Kingaku1DKbn", "Fhyo1_3Kingaku1AKbn")
        paramDic.Add("Fhyo1_1Kingaku1E", "Fhyo1_3Kingaku1B")
        paramDic.Add("Fhyo1_1Kingaku1EKbn", "Fhyo1_3Kingaku1BKbn")
        paramDic.Add("Fhyo1_1Kingaku1F", "Fhyo1_3Kingaku1C")
        paramDic.Add("Fhyo1_1Kingaku1_1X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku1_1D", "Fhyo1_3Kingaku1_1A")
        paramDic.Add("Fhyo1_1Kingaku1_1DKbn", "Fhyo1_3Kingaku1_1AKbn")
        paramDic.Add("Fhyo1_1Kingaku1_1E", "Fhyo1_3Kingaku1_1B")
        paramDic.Add("Fhyo1_1Kingaku1_1EKbn", "Fhyo1_3Kingaku1_1BKbn")
        paramDic.Add("Fhyo1_1Kingaku1_1F", "Fhyo1_3Kingaku1_1C")
        paramDic.Add("Fhyo1_1Kingaku1_2X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku1_2E", "Fhyo1_3Kingaku1_2B")
        paramDic.Add("Fhyo1_1Kingaku1_2EKbn", "Fhyo1_3Kingaku1_2BKbn")
        paramDic.Add("Fhyo1_1Kingaku1_2F", "Fhyo1_3Kingaku1_2C")
        paramDic.Add("Fhyo1_1Kingaku2X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku2D", "Fhyo1_3Kingaku2A")
        paramDic.Add("Fhyo1_1Kingaku2DKbn", "Fhyo1_3Kingaku2AKbn")
        paramDic.Add("Fhyo1_1Kingaku2E", "Fhyo1_3Kingaku2B")
        paramDic.Add("Fhyo1_1Kingaku2EKbn", "Fhyo1_3Kingaku2BKbn")
        paramDic.Add("Fhyo1_1Kingaku2F", "Fhyo1_3Kingaku2C")
        paramDic.Add("Fhyo1_1Kingaku3X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku3D", "Fhyo1_3Kingaku3A")
        paramDic.Add("Fhyo1_1Kingaku3DKbn", "Fhyo1_3Kingaku3AKbn")
        paramDic.Add("Fhyo1_1Kingaku3E", "Fhyo1_3Kingaku3B")
        paramDic.Add("Fhyo1_1Kingaku3EKbn", "Fhyo1_3Kingaku3BKbn")
        paramDic.Add("Fhyo1_1Kingaku3F", "Fhyo1_3Kingaku3C")
        paramDic.Add("Fhyo1_1Kingaku4X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku4D", "Fhyo1_3Kingaku4A")
        paramDic.Add("Fhyo1_1Kingaku4DKbn", "Fhyo1_3Kingaku4AKbn")
        paramDic.Add("Fhyo1_1Kingaku4E", "Fhyo1_3Kingaku4B")
        paramDic.Add("Fhyo1_1Kingaku4EKbn", "Fhyo1_3Kingaku4BKbn")
        paramDic.Add("Fhyo1_1Kingaku4F", "Fhyo1_3Kingaku4C")
        paramDic.Add("Fhyo1_1Kingaku5X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku5D", "Fhyo1_3Kingaku5A")
        paramDic.Add("Fhyo1_1Kingaku5DKbn", "Fhyo1_3Kingaku5AKbn")
        paramDic.Add("Fhyo1_1Kingaku5E", "Fhyo1_3Kingaku5B")
        paramDic.Add("Fhyo1_1Kingaku5EKbn", "Fhyo1_3Kingaku5BKbn")
        paramDic.Add("Fhyo1_1Kingaku5F", "Fhyo1_3Kingaku5C")
        paramDic.Add("Fhyo1_1Kingaku5_1X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku5_1D", "Fhyo1_3Kingaku5_1A")
        paramDic.Add("Fhyo1_1Kingaku5_1E", "Fhyo1_3Kingaku5_1B")
        paramDic.Add("Fhyo1_1Kingaku5_1F", "Fhyo1_3Kingaku5_1C")
        paramDic.Add("Fhyo1_1Kingaku5_2X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku5_2E", "Fhyo1_3Kingaku5_2B")
        paramDic.Add("Fhyo1_1Kingaku5_2F", "Fhyo1_3Kingaku5_2C")
        paramDic.Add("Fhyo1_1Kingaku6X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku6D", "Fhyo1_3Kingaku6A")
        paramDic.Add("Fhyo1_1Kingaku6E", "Fhyo1_3Kingaku6B")
        paramDic.Add("Fhyo1_1Kingaku6F", "Fhyo1_3Kingaku6C")
        paramDic.Add("Fhyo1_1Kingaku7X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku7D", "Fhyo1_3Kingaku7A")
        paramDic.Add("Fhyo1_1Kingaku7E", "Fhyo1_3Kingaku7B")
        paramDic.Add("Fhyo1_1Kingaku7F", "Fhyo1_3Kingaku7C")
        paramDic.Add("Fhyo1_1Kingaku8X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku8D", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku8E", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku8F", "Fhyo1_3Kingaku8C")
        paramDic.Add("Fhyo1_1Kingaku9X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku9D", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku9E", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku9F", "Fhyo1_3Kingaku9C")
        paramDic.Add("Fhyo1_1Kingaku10F", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku11X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku11E", "Fhyo1_3Kingaku10C")
        paramDic.Add("Fhyo1_1Kingaku11EKbn", "Fhyo1_3Kingaku10CKbn")
        paramDic.Add("Fhyo1_1Kingaku11F", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku12X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku12E", "Fhyo1_3Kingaku11C")
        paramDic.Add("Fhyo1_1Kingaku12EKbn", "Fhyo1_3Kingaku11CKbn")
        paramDic.Add("Fhyo1_1Kingaku12F", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku13X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku13E", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku13F", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku14X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku14E", String.Empty)
        ' 1-3 12C and 13C return to 1-1 14F and 15F. The X and E columns of those lines have no
        ' source.
        paramDic.Add("Fhyo1_1Kingaku14F", "Fhyo1_3Kingaku12C")
        paramDic.Add("Fhyo1_1Kingaku15X", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku15E", String.Empty)
        paramDic.Add("Fhyo1_1Kingaku15F", "Fhyo1_3Kingaku13C")
        paramDic.Add("Fhyo1_1Kingaku16F", String.Empty)

        ' userContext.User.UserID is evaluated before CopyRowData runs. A Nothing userContext or
        ' User therefore throws here, after the mapping is built and before the 1-1 table is
        ' touched.
        CopyRowData(tempRow, copyFromRow, paramDic, userContext.User.UserID)

        ' Only index 0 is removed, so the copy ends up as the table's single row at index 0.
        If targetTable.Rows.Count > 0 Then
            ' If the table was empty, nothing is removed and the copy simply becomes its first
            ' row.
            targetTable.Rows.RemoveAt(0)
        End If

        ' Attaching tempRow here is what puts it in the table. Until this line, the 1-1 table
        ' still holds the previous row.
        targetTable.AddT_Shz10PerFhyo1_1IppanRow(tempRow)
        ' The new row is left Unchanged, so the copy exists only in memory.
        targetTable.AcceptChanges()

    End Sub

#End Region

#Region "様式3-2-5付表2-1（一般）"

    ''' <summary>
    ''' VR030様式3-2-5付表2-1（一般）の１０％の数値に更新します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <remarks></remarks>
    Private Sub SetVR030Fhyo2_1IppanDataFrom10PerFhyo2_1Ippan(ByVal userContext As UserContextData)

        ' Typed row of the VR030 2-1 table, built while detached, like the 1-3 and 1-1 rows above.
        Dim tempRow As ShzVR030Fhyo2_1IppanData.T_ShzVR030Fhyo2_1IppanRow
        'CopyRowDataのパラメータのDirectionaryを作成する為の変数
        Dim paramDic As Dictionary(Of String, String)
        Dim targetTable As ShzVR030Fhyo2_1IppanData.T_ShzVR030Fhyo2_1IppanDataTable

        ' Untyped source row. The 10% 2-1 table uses the same Fhyo2_1 column names as the target,
        ' so most entries below map a name to itself.
        Dim copyFromRow As DataRow

        ' Only the first row of the 10% 2-1 table is read. If it is empty, this index throws and
        ' the target table is left unchanged.
        copyFromRow = dataResultDs.Shz10PerFhyo2_1Ippan.T_Shz10PerFhyo2_1Ippan(0)

        targetTable = dataResultDs.ShzVR030Fhyo2_1Ippan.T_ShzVR030Fhyo2_1Ippan
        tempRow = targetTable.NewT_ShzVR030Fhyo2_1IppanRow()

        'データコピー元のパラメータを作成。
        paramDic = New Dictionary(Of String, String)
        paramDic.Add("JimushoID", "JimushoID")
        paramDic.Add("NaibuID", "NaibuID")
        paramDic.Add("Fhyo2_1Kingaku1X", "Fhyo2_1Kingaku1X")
        paramDic.Add("Fhyo2_1Kingaku1D", "Fhyo2_1Kingaku1D")
        paramDic.Add("Fhyo2_1Kingaku1DKbn", "Fhyo2_1Kingaku1DKbn")
        paramDic.Add("Fhyo2_1Kingaku1E", "Fhyo2_1Kingaku1E")
        paramDic.Add("Fhyo2_1Kingaku1EKbn", "Fhyo2_1Kingaku1EKbn")
        paramDic.Add("Fhyo2_1Kingaku1F", "Fhyo2_1Kingaku1F")
        paramDic.Add("Fhyo2_1Kingaku2F", "Fhyo2_1Kingaku2F")
        paramDic.Add("Fhyo2_1Kingaku3F", "Fhyo2_1Kingaku3F")
        paramDic.Add("Fhyo2_1Kingaku4F", "Fhyo2_1Kingaku4F")
        paramDic.Add("Fhyo2_1Kingaku5F", "Fhyo2_1Kingaku5F")
        paramDic.Add("Fhyo2_1Kingaku6F", "Fhyo2_1Kingaku6F")
        paramDic.Add("Fhyo2_1Kingaku7F", "Fhyo2_1Kingaku7F")
        paramDic.Add("KazeiUriageRate", "KazeiUriageRate")
        paramDic.Add("KazeiUriageRateKbn", "KazeiUriageRateKbn")
        paramDic.Add("Fhyo2_1Kingaku9X", "Fhyo2_1Kingaku9X")
        paramDic.Add("Fhyo2_1Kingaku9D", "Fhyo2_1Kingaku9D")
        paramDic.Add("Fhyo2_1Kingaku9DKbn", "Fhyo2_1Kingaku9DKbn")
        paramDic.Add("Fhyo2_1Kingaku9E", "Fhyo2_1Kingaku9E")
        paramDic.Add("Fhyo2_1Kingaku9EKbn", "Fhyo2_1Kingaku9EKbn")
        paramDic.Add("Fhyo2_1Kingaku9F", "Fhyo2_1Kingaku9F")
        paramDic.Add("Fhyo2_1Kingaku10X", "Fhyo2_1Kingaku10X")
        paramDic.Add("Fhyo2_1Kingaku10D", "Fhyo2_1Kingaku10D")
        paramDic.Add("Fhyo2_1Kingaku10DKbn", "Fhyo2_1Kingaku10DKbn")
        paramDic.Add("Fhyo2_1Kingaku10E", "Fhyo2_1Kingaku10E")
        paramDic.Add("Fhyo2_1Kingaku10EKbn", "Fhyo2_1Kingaku10EKbn")
        paramDic.Add("Fhyo2_1Kingaku10F", "Fhyo2_1Kingaku10F")
        paramDic.Add("Fhyo2_1Kingaku11X", "Fhyo2_1Kingaku11X")
        paramDic.Add("Fhyo2_1Kingaku11E", "Fhyo2_1Kingaku11E")
        paramDic.Add("Fhyo2_1Kingaku11F", "Fhyo2_1Kingaku11F")
        paramDic.Add("Fhyo2_1Kingaku12X", "Fhyo2_1Kingaku12X")
        paramDic.Add("Fhyo2_1Kingaku12E", "Fhyo2_1Kingaku12E")
        paramDic.Add("Fhyo2_1Kingaku12EKbn", "Fhyo2_1Kingaku12EKbn")
        paramDic.Add("Fhyo2_1Kingaku12F", "Fhyo2_1Kingaku12F")
        paramDic.Add("Fhyo2_1Kingaku13X", "Fhyo2_1Kingaku13X")
        paramDic.Add("Fhyo2_1Kingaku13D", "Fhyo2_1Kingaku13D")
        paramDic.Add("Fhyo2_1Kingaku13E", "Fhyo2_1Kingaku13E")
        paramDic.Add("Fhyo2_1Kingaku13F", "Fhyo2_1Kingaku13F")
        paramDic.Add("Fhyo2_1Kingaku14X", "Fhyo2_1Kingaku14X")
        paramDic.Add("Fhyo2_1Kingaku14D", "Fhyo2_1Kingaku14D")
        paramDic.Add("Fhyo2_1Kingaku14E", "Fhyo2_1Kingaku14E")
        paramDic.Add("Fhyo2_1Kingaku14F", "Fhyo2_1Kingaku14F")
        paramDic.Add("Fhyo2_1Kingaku15X", "Fhyo2_1Kingaku15X")
        paramDic.Add("Fhyo2_1Kingaku15D", "Fhyo2_1Kingaku15D")
        paramDic.Add("Fhyo2_1Kingaku15E", "Fhyo2_1Kingaku15E")
        paramDic.Add("Fhyo2_1Kingaku15F", "Fhyo2_1Kingaku15F")
        paramDic.Add("Fhyo2_1Kingaku16X", "Fhyo2_1Kingaku16X")
        paramDic.Add("Fhyo2_1Kingaku16D", "Fhyo2_1Kingaku16D")
        paramDic.Add("Fhyo2_1Kingaku16E", "Fhyo2_1Kingaku16E")
        paramDic.Add("Fhyo2_1Kingaku16F", "Fhyo2_1Kingaku16F")
        paramDic.Add("Fhyo2_1Kingaku17X", "Fhyo2_1Kingaku17X")
        paramDic.Add("Fhyo2_1Kingaku17D", "Fhyo2_1Kingaku17D")
        paramDic.Add("Fhyo2_1Kingaku17E", "Fhyo2_1Kingaku17E")
        paramDic.Add("Fhyo2_1Kingaku17F", "Fhyo2_1Kingaku17F")
        paramDic.Add("Fhyo2_1Kingaku18X", "Fhyo2_1Kingaku18X")
        paramDic.Add("Fhyo2_1Kingaku18D", "Fhyo2_1Kingaku18D")
        paramDic.Add("Fhyo2_1Kingaku18E", "Fhyo2_1Kingaku18E")
        paramDic.Add("Fhyo2_1Kingaku18F", "Fhyo2_1Kingaku18F")
        paramDic.Add("Fhyo2_1Kingaku19X", "Fhyo2_1Kingaku19X")
        paramDic.Add("Fhyo2_1Kingaku19D", "Fhyo2_1Kingaku19D")
        paramDic.Add("Fhyo2_1Kingaku19E", "Fhyo2_1Kingaku19E")
        paramDic.Add("Fhyo2_1Kingaku19F", "Fhyo2_1Kingaku19F")
        paramDic.Add("Fhyo2_1Kingaku20X", "Fhyo2_1Kingaku20X")
        paramDic.Add("Fhyo2_1Kingaku20D", "Fhyo2_1Kingaku20D")
        paramDic.Add("Fhyo2_1Kingaku20E", "Fhyo2_1Kingaku20E")
        paramDic.Add("Fhyo2_1Kingaku20F", "Fhyo2_1Kingaku20F")
        paramDic.Add("Fhyo2_1Kingaku21X", "Fhyo2_1Kingaku21X")
        paramDic.Add("Fhyo2_1Kingaku21D", "Fhyo2_1Kingaku21D")
        paramDic.Add("Fhyo2_1Kingaku21E", "Fhyo2_1Kingaku21E")
        paramDic.Add("Fhyo2_1Kingaku21F", "Fhyo2_1Kingaku21F")
        paramDic.Add("Fhyo2_1Kingaku22X", "Fhyo2_1Kingaku22X")
        paramDic.Add("Fhyo2_1Kingaku22D", "Fhyo2_1Kingaku22D")
        paramDic.Add("Fhyo2_1Kingaku22E", "Fhyo2_1Kingaku22E")
        paramDic.Add("Fhyo2_1Kingaku22F", "Fhyo2_1Kingaku22F")
        paramDic.Add("Fhyo2_1Kingaku23X", String.Empty)
        paramDic.Add("Fhyo2_1Kingaku23D", String.Empty)
        paramDic.Add("Fhyo2_1Kingaku23E", String.Empty)
        paramDic.Add("Fhyo2_1Kingaku23F", String.Empty)
        paramDic.Add("Fhyo2_1Kingaku24X", "Fhyo2_1Kingaku23X")
        paramDic.Add("Fhyo2_1Kingaku24D", "Fhyo2_1Kingaku23D")
        paramDic.Add("Fhyo2_1Kingaku24DKbn", "Fhyo2_1Kingaku23DKbn")
        paramDic.Add("Fhyo2_1Kingaku24E", "Fhyo2_1Kingaku23E")
        paramDic.Add("Fhyo2_1Kingaku24EKbn", "Fhyo2_1Kingaku23EKbn")
        paramDic.Add("Fhyo2_1Kingaku24F", "Fhyo2_1Kingaku23F")
        paramDic.Add("Fhyo2_1Kingaku25X", "Fhyo2_1Kingaku24X")
        paramDic.Add("Fhyo2_1Kingaku25D", "Fhyo2_1Kingaku24D")
        paramDic.Add("Fhyo2_1Kingaku25DKbn", "Fhyo2_1Kingaku24DKbn")
        paramDic.Add("Fhyo2_1Kingaku25E", "Fhyo2_1Kingaku24E")
        paramDic.Add("Fhyo2_1Kingaku25EKbn", "Fhyo2_1Kingaku24EKbn")
        paramDic.Add("Fhyo2_1Kingaku25F", "Fhyo2_1Kingaku24F")
        paramDic.Add("Fhyo2_1Kingaku26X", "Fhyo2_1Kingaku25X")
        paramDic.Add("Fhyo2_1Kingaku26D", "Fhyo2_1Kingaku25D")
        paramDic.Add("Fhyo2_1Kingaku26E", "Fhyo2_1Kingaku25E")
        paramDic.Add("Fhyo2_1Kingaku26F", "Fhyo2_1Kingaku25F")

        ' As in the conversions above, a Nothing userContext throws while this argument is built,
        ' before the VR030 2-1 table changes.
        CopyRowData(tempRow, copyFromRow, paramDic, userContext.User.UserID)

        ' Only index 0 is removed, so the copy ends up as the table's single row at index 0.
        If targetTable.Rows.Count > 0 Then
            ' Suppose two rows are present. The old second row then moves to index 0 and the copy
            ' is appended after it. The copy reaches index 0 only when at most one row was there.
            targetTable.Rows.RemoveAt(0)
        End If

        ' If this add throws, the first row has already been removed and the table holds no copy.
        targetTable.AddT_ShzVR030Fhyo2_1IppanRow(tempRow)
        ' The new row is left Unchanged, so the copy exists only in memory.
        targetTable.AcceptChanges()

    End Sub

#End Region

#End Region

End Class
