' Converts the single-row consumption tax worksheets held in this class's dataResultDs dataset
' from one layout to another. The pairs are 8% fixed-asset taxable data and its 10% layout in both
' directions, V272 and 8% taxable sales and the 10% sales layout in both directions, and V272
' taxable purchases into the 10% purchase layout. Each method reads row 0 of a source table and
' builds a dictionary whose keys are target column names and whose values name source columns. It
' passes both rows and the user ID to CopyRowData. The new row then replaces row 0 of the target
' table and AcceptChanges is called, so every source table must already hold a row and each run
' overwrites the previous result instead of appending.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports System.Collections.Generic ' Dictionary使用
Imports System.Data
Imports System.Linq
Imports System.Transactions
Partial Public Class ShzOutputStyleConvertLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "メンバー変数"

#Region "選択結果"
#End Region

#End Region

#Region "Privateメソッド"

#Region "10%用 資産・負債・損益データ作成"
#Region "8%固定資産課税データ を 10%固定資産課税データに転記する"

    ''' <summary>
    ''' 8%固定資産課税データ を 10%固定資産課税データに転記する
    ''' </summary>
    ''' <param name="usercontext">ユーザーセッション情報</param>
    Private Sub Set10PerKazeiFudosanDataFrom8PerFudosanKazei(usercontext As UserContextData)
        ' ---- パラメーター設定 ----

        Dim targetRowData As DataRow
        ' Keys are column names of the target row and values are the columns of the source row to
        ' read; an empty value gives the target column no source, leaving its content to
        ' CopyRowData.
        Dim targetRowDicElement As Dictionary(Of String, String)
        Dim targetTable As Shz10PerKazeiFudosanData.T_Shz10PerKazeiFudosanDataTable
        ' Only the first 8% row is read; an empty T_Shz8perFudosanKazei table makes this index
        ' throw, so the 8% data must be present before this is called.
        targetRowData = dataResultDs.Shz8perFudosanKazei.T_Shz8perFudosanKazei(0)
        targetTable = dataResultDs.Shz10PerKazeiFudosan.T_Shz10PerKazeiFudosan
        ' The new row has the target schema but is not yet in the table; it is added only after
        ' the old row is removed below.
        Dim targetRow As Shz10PerKazeiFudosanData.T_Shz10PerKazeiFudosanRow = targetTable.NewT_Shz10PerKazeiFudosanRow()

        targetRowDicElement = New Dictionary(Of String, String) _
        From { _
                {"JimushoID", "JimushoID"},
                {"NaibuID", "NaibuID"},
                {"FudosanKazei1A", "FudosanKazei1A"},
                {"FudosanKazei1B", "FudosanKazei1B"},
                {"FudosanKazei1C", "FudosanKazei1C"},
                {"FudosanKazei1D", "FudosanKazei1E"},
                {"FudosanKazei1E", String.Empty},
                {"FudosanKazei1F", String.Empty},
                {"FudosanKazei2A", "FudosanKazei2A"},
                {"FudosanKazei2B", "FudosanKazei2B"},
                {"FudosanKazei2C", "FudosanKazei2C"},
                {"FudosanKazei2D", "FudosanKazei2E"},
                {"FudosanKazei2E", String.Empty},
                {"FudosanKazei2F", String.Empty},
                {"FudosanKazeiName3", "FudosanKazeiName3"},
                {"FudosanKazei3A", "FudosanKazei3A"},
                {"FudosanKazei3B", "FudosanKazei3B"},
                {"FudosanKazei3C", "FudosanKazei3C"},
                {"FudosanKazei3D", "FudosanKazei3E"},
                {"FudosanKazei3E", String.Empty},
                {"FudosanKazei3F", String.Empty},
                {"FudosanKazei4A", "FudosanKazei4A"},
                {"FudosanKazei4B", "FudosanKazei4B"},
                {"FudosanKazei4C", "FudosanKazei4C"},
                {"FudosanKazei4D", "FudosanKazei4E"},
                {"FudosanKazei4E", String.Empty},
                {"FudosanKazei4F", String.Empty},
                {"FudosanKazei5A", "FudosanKazei5A"},
                {"FudosanKazei5B", "FudosanKazei5B"},
                {"FudosanKazei5C", "FudosanKazei5C"},
                {"FudosanKazei5D", "FudosanKazei5E"},
                {"FudosanKazei5E", String.Empty},
                {"FudosanKazei5F", String.Empty},
                {"FudosanKazei6A", "FudosanKazei6A"},
                {"FudosanKazei6B", "FudosanKazei6B"},
                {"FudosanKazei7A", "FudosanKazei7A"},
                {"FudosanKazei7C", "FudosanKazei7C"},
                {"FudosanKazei7D", "FudosanKazei7E"},
                {"FudosanKazei7E", String.Empty},
                {"FudosanKazei7F", String.Empty},
                {"FudosanKazei8A", "FudosanKazei8A"},
                {"FudosanKazei8B", "FudosanKazei8B"},
                {"FudosanKazei9A", "FudosanKazei9A"},
                {"FudosanKazei9B", "FudosanKazei9B"},
                {"FudosanKazei10A", "FudosanKazei10A"},
                {"FudosanKazei10B", "FudosanKazei10B"},
                {"FudosanKazei10C", "FudosanKazei10C"},
                {"FudosanKazei10D", "FudosanKazei10E"},
                {"FudosanKazei10E", String.Empty},
                {"FudosanKazei10F", String.Empty},
                {"FudosanKazei11A", "FudosanKazei11A"},
                {"FudosanKazei11B", "FudosanKazei11B"},
                {"FudosanKazei11C", "FudosanKazei11C"},
                {"FudosanKazei11D", "FudosanKazei11E"},
                {"FudosanKazei11E", String.Empty},
                {"FudosanKazei11F", String.Empty},
                {"FudosanKazeiName12", "FudosanKazeiName12"},
                {"FudosanKazei12A", "FudosanKazei12A"},
                {"FudosanKazei12B", "FudosanKazei12B"},
                {"FudosanKazei12C", "FudosanKazei12C"},
                {"FudosanKazei12D", "FudosanKazei12E"},
                {"FudosanKazei12E", String.Empty},
                {"FudosanKazei12F", String.Empty},
                {"FudosanKazei13A", "FudosanKazei13A"},
                {"FudosanKazei13B", "FudosanKazei13B"},
                {"FudosanKazei13C", "FudosanKazei13C"},
                {"FudosanKazei13D", "FudosanKazei13E"},
                {"FudosanKazei13E", String.Empty},
                {"FudosanKazei13F", String.Empty},
                {"FudosanKazei14A", "FudosanKazei14A"},
                {"FudosanKazei14B", "FudosanKazei14B"},
                {"FudosanKazei14C", "FudosanKazei14C"},
                {"FudosanKazei14D", "FudosanKazei14E"},
                {"FudosanKazei14E", String.Empty},
                {"FudosanKazei14F", String.Empty},
                {"FudosanKazei15A", "FudosanKazei15A"}
              }
        '消費税転記元のリスト内容をコピー
        CopyRowData(targetRow, targetRowData, targetRowDicElement, usercontext.User.UserID)

        ' The target is kept at one row: the previous row at index 0 is taken out of the
        ' collection before the new one is added. Only index 0 is removed, so any further rows
        ' would stay.
        If targetTable.Rows.Count > 0 Then
            targetTable.Rows.RemoveAt(0)
        End If
        '行を追加する
        targetTable.AddT_Shz10PerKazeiFudosanRow(targetRow)
        ' AcceptChanges moves the added row from Added to Unchanged, so later change tracking on
        ' this table sees no pending insert from this conversion.
        targetTable.AcceptChanges()
    End Sub
#End Region

#Region "10%固定資産課税データ を 8%固定資産課税データに転記する"

    ''' <summary>
    ''' 10%固定資産課税データ を 8%固定資産課税データに転記する
    ''' </summary>
    ''' <param name="usercontext">ユーザーセッション情報</param>
    Private Sub Set8PerFudosanKazeiDataFrom10PerKazeiFudosan(usercontext As UserContextData)
        ' ---- パラメーター設定 ----

        Dim targetRowData As DataRow
        Dim targetRowDicElement As Dictionary(Of String, String)
        Dim targetTable As Shz8perFudosanKazeiData.T_Shz8perFudosanKazeiDataTable
        ' Reads the first 10% fixed-asset row; the 10% table must hold a row or this index throws.
        targetRowData = dataResultDs.Shz10PerKazeiFudosan.T_Shz10PerKazeiFudosan(0)
        targetTable = dataResultDs.Shz8perFudosanKazei.T_Shz8perFudosanKazei
        ' Detached until it is added below, after row 0 of the 8% table has been removed.
        Dim targetRow As Shz8perFudosanKazeiData.T_Shz8perFudosanKazeiRow = targetTable.NewT_Shz8perFudosanKazeiRow()

        ' Reverse of the 8%-to-10% mapping: the 10% D column goes to the 8% E column and the 8% D
        ' column gets no source, while the 10% E and F columns are not read at all.
        ' FudosanKazeiZeiTekiyoKbn is listed with no source because it is set explicitly after the
        ' copy.
        targetRowDicElement = New Dictionary(Of String, String) _
        From { _
                {"JimushoID", "JimushoID"},
                {"NaibuID", "NaibuID"},
                {"FudosanKazeiZeiTekiyoKbn", String.Empty},
                {"FudosanKazei1A", "FudosanKazei1A"},
                {"FudosanKazei1B", "FudosanKazei1B"},
                {"FudosanKazei1C", "FudosanKazei1C"},
                {"FudosanKazei1D", String.Empty},
                {"FudosanKazei1E", "FudosanKazei1D"},
                {"FudosanKazei2A", "FudosanKazei2A"},
                {"FudosanKazei2B", "FudosanKazei2B"},
                {"FudosanKazei2C", "FudosanKazei2C"},
                {"FudosanKazei2D", String.Empty},
                {"FudosanKazei2E", "FudosanKazei2D"},
                {"FudosanKazeiName3", "FudosanKazeiName3"},
                {"FudosanKazei3A", "FudosanKazei3A"},
                {"FudosanKazei3B", "FudosanKazei3B"},
                {"FudosanKazei3C", "FudosanKazei3C"},
                {"FudosanKazei3D", String.Empty},
                {"FudosanKazei3E", "FudosanKazei3D"},
                {"FudosanKazei4A", "FudosanKazei4A"},
                {"FudosanKazei4B", "FudosanKazei4B"},
                {"FudosanKazei4C", "FudosanKazei4C"},
                {"FudosanKazei4D", String.Empty},
                {"FudosanKazei4E", "FudosanKazei4D"},
                {"FudosanKazei5A", "FudosanKazei5A"},
                {"FudosanKazei5B", "FudosanKazei5B"},
                {"FudosanKazei5C", "FudosanKazei5C"},
                {"FudosanKazei5D", String.Empty},
                {"FudosanKazei5E", "FudosanKazei5D"},
                {"FudosanKazei6A", "FudosanKazei6A"},
                {"FudosanKazei6B", "FudosanKazei6B"},
                {"FudosanKazei7A", "FudosanKazei7A"},
                {"FudosanKazei7C", "FudosanKazei7C"},
                {"FudosanKazei7D", String.Empty},
                {"FudosanKazei7E", "FudosanKazei7D"},
                {"FudosanKazei8A", "FudosanKazei8A"},
                {"FudosanKazei8B", "FudosanKazei8B"},
                {"FudosanKazei9A", "FudosanKazei9A"},
                {"FudosanKazei9B", "FudosanKazei9B"},
                {"FudosanKazei10A", "FudosanKazei10A"},
                {"FudosanKazei10B", "FudosanKazei10B"},
                {"FudosanKazei10C", "FudosanKazei10C"},
                {"FudosanKazei10D", String.Empty},
                {"FudosanKazei10E", "FudosanKazei10D"},
                {"FudosanKazei11A", "FudosanKazei11A"},
                {"FudosanKazei11B", "FudosanKazei11B"},
                {"FudosanKazei11C", "FudosanKazei11C"},
                {"FudosanKazei11D", String.Empty},
                {"FudosanKazei11E", "FudosanKazei11D"},
                {"FudosanKazeiName12", "FudosanKazeiName12"},
                {"FudosanKazei12A", "FudosanKazei12A"},
                {"FudosanKazei12B", "FudosanKazei12B"},
                {"FudosanKazei12C", "FudosanKazei12C"},
                {"FudosanKazei12D", String.Empty},
                {"FudosanKazei12E", "FudosanKazei12D"},
                {"FudosanKazei13A", "FudosanKazei13A"},
                {"FudosanKazei13B", "FudosanKazei13B"},
                {"FudosanKazei13C", "FudosanKazei13C"},
                {"FudosanKazei13D", String.Empty},
                {"FudosanKazei13E", "FudosanKazei13D"},
                {"FudosanKazei14A", "FudosanKazei14A"},
                {"FudosanKazei14B", "FudosanKazei14B"},
                {"FudosanKazei14C", "FudosanKazei14C"},
                {"FudosanKazei14D", String.Empty},
                {"FudosanKazei14E", "FudosanKazei14D"},
                {"FudosanKazei15A", "FudosanKazei15A"}
              }
        '消費税転記元のリスト内容をコピー
        CopyRowData(targetRow, targetRowData, targetRowDicElement, usercontext.User.UserID)
        ' Set after CopyRowData so this fixed value replaces whatever the copy left in the column.
        targetRow.FudosanKazeiZeiTekiyoKbn = "1"

        ' Same single-row replacement as in the 10% direction; the previous 8% row at index 0 is
        ' dropped.
        If targetTable.Rows.Count > 0 Then
            targetTable.Rows.RemoveAt(0)
        End If
        '行を追加する
        targetTable.AddT_Shz8perFudosanKazeiRow(targetRow)
        ' Commits so the new 8% row is left Unchanged rather than Added.
        targetTable.AcceptChanges()
    End Sub
#End Region

#Region "V272課税売上データ を 10%課税売上データに転記する"

    ''' <summary>
    ''' V272課税売上データ を 10%課税売上データに転記する
    ''' </summary>
    ''' <param name="usercontext">ユーザーセッション情報</param>
    Private Sub Set10PerKazeiUriageDataFromV272KazeiUriage(usercontext As UserContextData)
        ' ---- パラメーター設定 ----

        Dim targetRowData As DataRow
        Dim targetRowDicElement As Dictionary(Of String, String)
        Dim targetTable As Shz10PerKazeiUriageData.T_Shz10PerKazeiUriageDataTable
        ' Reads the first V272 sales row; an empty table makes this index throw.
        targetRowData = dataResultDs.ShzV272KazeiUriage.T_ShzV272KazeiUriage(0)
        targetTable = dataResultDs.Shz10PerKazeiUriage.T_Shz10PerKazeiUriage
        ' Detached row in the 10% sales schema, filled by the copy and added after the old row is
        ' removed.
        Dim targetRow As Shz10PerKazeiUriageData.T_Shz10PerKazeiUriageRow = targetTable.NewT_Shz10PerKazeiUriageRow()

        targetRowDicElement = New Dictionary(Of String, String) _
        From { _
                {"JimushoID", "JimushoID"},
                {"NaibuID", "NaibuID"},
                {"KazeiUriageKingaku1", String.Empty},
                {"KazeiUriageKingaku1D", "KazeiUriageKingaku3"},
                {"KazeiUriageKingaku1DKbn", String.Empty},
                {"KazeiUriageKingaku1E", String.Empty},
                {"KazeiUriageKingaku1EKbn", String.Empty},
                {"KazeiUriageKingaku1F", String.Empty},
                {"KazeiUriageKingaku1FKbn", String.Empty},
                {"KazeiUriageKingaku2", String.Empty},
                {"KazeiUriageKingaku2D", "KazeiUriageKingaku6"},
                {"KazeiUriageKingaku2DKbn", String.Empty},
                {"KazeiUriageKingaku2E", String.Empty},
                {"KazeiUriageKingaku2EKbn", String.Empty},
                {"KazeiUriageKingaku2F", String.Empty},
                {"KazeiUriageKingaku2FKbn", String.Empty},
                {"KazeiUriageKingaku3", String.Empty},
                {"KazeiUriageKingaku3D", "KazeiUriageKingaku9"},
                {"KazeiUriageKingaku3DKbn", String.Empty},
                {"KazeiUriageKingaku3E", String.Empty},
                {"KazeiUriageKingaku3EKbn", String.Empty},
                {"KazeiUriageKingaku3F", String.Empty},
                {"KazeiUriageKingaku3FKbn", String.Empty},
                {"KazeiUriageShotokuName", "KazeiUriageShotokuName"},
                {"KazeiUriageKingaku4", "KazeiUriageKingaku10"},
                {"KazeiUriageKingaku4D", "KazeiUriageKingaku10"},
                {"KazeiUriageKingaku4E", String.Empty},
                {"KazeiUriageKingaku4F", String.Empty},
                {"KazeiUriageKingaku4FKbn", String.Empty},
                {"KazeiUriageKingaku5", "KazeiUriageKingaku11"},
                {"KazeiUriageKingaku5D", "KazeiUriageKingaku11"},
                {"KazeiUriageKingaku5E", String.Empty},
                {"KazeiUriageKingaku5F", String.Empty},
                {"KazeiUriageKingaku5FKbn", String.Empty},
                {"KazeiUriageKingaku6", String.Empty},
                {"KazeiUriageKingaku6D", "KazeiUriageKingaku12"},
                {"KazeiUriageKingaku6E", String.Empty},
                {"KazeiUriageKingaku6F", String.Empty},
                {"KazeiUriageKingaku7", "KazeiUriageKingaku13"},
                {"KazeiUriageKingaku7D", "KazeiUriageKingaku13"},
                {"KazeiUriageKingaku7E", String.Empty},
                {"KazeiUriageKingaku7F", String.Empty},
                {"KazeiUriageKingaku7FKbn", String.Empty},
                {"KazeiUriageKingaku8", "KazeiUriageKingaku14"},
                {"KazeiUriageKingaku8D", "KazeiUriageKingaku14"},
                {"KazeiUriageKingaku8E", String.Empty},
                {"KazeiUriageKingaku8F", String.Empty},
                {"KazeiUriageKingaku8FKbn", String.Empty},
                {"KazeiUriageKingaku9", String.Empty},
                {"KazeiUriageKingaku9D", "KazeiUriageKingaku15"},
                {"KazeiUriageKingaku9E", String.Empty},
                {"KazeiUriageKingaku9F", String.Empty},
                {"KazeiUriageKingaku10", String.Empty},
                {"KazeiUriageKingaku10D", "KazeiUriageKingaku16"},
                {"KazeiUriageKingaku10E", String.Empty},
                {"KazeiUriageKingaku10F", String.Empty},
                {"KazeiUriageKariuke11", "KazeiUriageKariuke"},
                {"KazeiUriageZeikomi11", "KazeiUriage16Zeikomi"},
                {"KazeiUriageKingaku11", "KazeiUriageKingaku17"},
                {"KazeiUriageKariuke12", String.Empty},
                {"KazeiUriageZeikomi12", String.Empty},
                {"KazeiUriageKingaku12", String.Empty},
                {"KazeiUriageKariuke13", String.Empty},
                {"KazeiUriageZeikomi13", String.Empty},
                {"KazeiUriageKingaku13", String.Empty}
              }
        '消費税転記元のリスト内容をコピー
        CopyRowData(targetRow, targetRowData, targetRowDicElement, usercontext.User.UserID)
        ' Runs after the copy so it acts on the shotoku name taken from V272; the reverse
        ' 10%-to-V272 method does not call it.
        RemoveColumnValueCrLf(targetRow, "KazeiUriageShotokuName")

        ' Replaces the previous 10% sales row at index 0 with the newly built one.
        If targetTable.Rows.Count > 0 Then
            targetTable.Rows.RemoveAt(0)
        End If
        '行を追加する
        targetTable.AddT_Shz10PerKazeiUriageRow(targetRow)
        ' Commits so the new row is left Unchanged rather than Added.
        targetTable.AcceptChanges()
    End Sub
#End Region

#Region "10%課税売上データ を V272課税売上に転記する"

    ''' <summary>
    ''' 10%課税売上データ を V272課税売上に転記する
    ''' </summary>
    ''' <param name="usercontext">ユーザーセッション情報</param>
    Private Sub SetV272KazeiUriageDataFrom10PerKazeiUriage(usercontext As UserContextData)
        ' ---- パラメーター設定 ----

        Dim targetRowData As DataRow
        Dim targetRowDicElement As Dictionary(Of String, String)
        Dim targetTable As ShzV272KazeiUriageData.T_ShzV272KazeiUriageDataTable
        ' Reads the first 10% sales row; the table must hold a row or this index throws.
        targetRowData = dataResultDs.Shz10PerKazeiUriage.T_Shz10PerKazeiUriage(0)
        targetTable = dataResultDs.ShzV272KazeiUriage.T_ShzV272KazeiUriage
        Dim targetRow As ShzV272KazeiUriageData.T_ShzV272KazeiUriageRow = targetTable.NewT_ShzV272KazeiUriageRow()

        targetRowDicElement = New Dictionary(Of String, String) _
        From { _
                {"JimushoID", "JimushoID"},
                {"NaibuID", "NaibuID"},
                {"KazeiUriageKingaku1", String.Empty},
                {"KazeiUriageKingaku1Kbn", String.Empty},
                {"KazeiUriageKingaku2", String.Empty},
                {"KazeiUriageKingaku2Kbn", String.Empty},
                {"KazeiUriageKingaku3", "KazeiUriageKingaku1D"},
                {"KazeiUriageKingaku4", String.Empty},
                {"KazeiUriageKingaku4Kbn", String.Empty},
                {"KazeiUriageKingaku5", String.Empty},
                {"KazeiUriageKingaku5Kbn", String.Empty},
                {"KazeiUriageKingaku6", "KazeiUriageKingaku2D"},
                {"KazeiUriageKingaku7", String.Empty},
                {"KazeiUriageKingaku7Kbn", String.Empty},
                {"KazeiUriageKingaku8", String.Empty},
                {"KazeiUriageKingaku8Kbn", String.Empty},
                {"KazeiUriageKingaku9", "KazeiUriageKingaku3D"},
                {"KazeiUriageShotokuName", "KazeiUriageShotokuName"},
                {"KazeiUriageKingaku10", "KazeiUriageKingaku4D"},
                {"KazeiUriageKingaku11", "KazeiUriageKingaku5D"},
                {"KazeiUriageKingaku12", "KazeiUriageKingaku6D"},
                {"KazeiUriageKingaku13", "KazeiUriageKingaku7D"},
                {"KazeiUriageKingaku14", "KazeiUriageKingaku8D"},
                {"KazeiUriageKingaku15", "KazeiUriageKingaku9D"},
                {"KazeiUriageKingaku16", "KazeiUriageKingaku10D"},
                {"KazeiUriageKariuke", "KazeiUriageKariuke11"},
                {"KazeiUriage16Zeikomi", "KazeiUriageZeikomi11"},
                {"KazeiUriageKingaku17", "KazeiUriageKingaku11"}
              }
        '消費税転記元のリスト内容をコピー
        CopyRowData(targetRow, targetRowData, targetRowDicElement, usercontext.User.UserID)

        ' Replaces row 0 of the V272 sales table with the converted row.
        If targetTable.Rows.Count > 0 Then
            targetTable.Rows.RemoveAt(0)
        End If
        '行を追加する
        targetTable.AddT_ShzV272KazeiUriageRow(targetRow)
        ' Commits so the new V272 row is left Unchanged.
        targetTable.AcceptChanges()
    End Sub

#End Region

#Region "8%課税売上データ を 10%課税売上データに転記する"

    ''' <summary>
    ''' 8%課税売上データ を 10%課税売上データに転記する
    ''' </summary>
    ''' <param name="usercontext">ユーザーセッション情報</param>
    Private Sub Set10PerKazeiUriageDataFrom8PerKazeiUriage(usercontext As UserContextData)
        ' ---- パラメーター設定 ----

        Dim targetRowData As DataRow
        Dim targetRowDicElement As Dictionary(Of String, String)
        Dim targetTable As Shz10PerKazeiUriageData.T_Shz10PerKazeiUriageDataTable
        ' Reads the first 8% sales row; the table must hold a row or this index throws.
        targetRowData = dataResultDs.Shz8perKazeiUriage.T_Shz8perKazeiUriage(0)
        targetTable = dataResultDs.Shz10PerKazeiUriage.T_Shz10PerKazeiUriage
        Dim targetRow As Shz10PerKazeiUriageData.T_Shz10PerKazeiUriageRow = targetTable.NewT_Shz10PerKazeiUriageRow()

        ' Built from the target table's own columns rather than a fixed list, so a column added to
        ' the 10% sales schema is picked up, with no source, without editing this method.
        targetRowDicElement = New Dictionary(Of String, String)

        'パラメータのディクショナリー作成。カラム追加時が容易にする
        For Each col As DataColumn In targetTable.Columns
            ' RowVersion and LastUpdateTime are left out of the map; the array Contains compares
            ' strings case-sensitively, so only these exact spellings are skipped.
            If Not {"RowVersion", "LastUpdateTime"}.Contains(col.ColumnName) Then
                ' Every remaining target column starts out with no source column.
                targetRowDicElement.Add(col.ColumnName, String.Empty)
            End If
        Next
        'パラメータのディクショナリー上書き
        targetRowDicElement("JimushoID") = "JimushoID"
        targetRowDicElement("NaibuID") = "NaibuID"
        ' Only JimushoID, NaibuID and KazeiUriageShotokuName get a same-named source, so no amount
        ' is read from the 8% row in this direction. Assigning through the indexer would add the
        ' key if the target table had no such column.
        targetRowDicElement("KazeiUriageShotokuName") = "KazeiUriageShotokuName"

        '消費税転記元のリスト内容をコピー
        CopyRowData(targetRow, targetRowData, targetRowDicElement, usercontext.User.UserID)

        ' Runs after the copy so it acts on the shotoku name taken from the 8% row.
        RemoveColumnValueCrLf(targetRow, "KazeiUriageShotokuName")

        ' Replaces row 0 of the 10% sales table with the new row.
        If targetTable.Rows.Count > 0 Then
            targetTable.Rows.RemoveAt(0)
        End If
        '行を追加する
        targetTable.AddT_Shz10PerKazeiUriageRow(targetRow)
        ' Commits so the new row is left Unchanged rather than Added.
        targetTable.AcceptChanges()
    End Sub
#End Region

#Region "10%課税売上データ を 8%課税売上データに転記する"

    ''' <summary>
    ''' 10%課税売上データ を 8%課税売上データに転記する
    ''' </summary>
    ''' <param name="usercontext">ユーザーセッション情報</param>
    Private Sub Set8PerKazeiUriageDataFrom10PerKazeiUriage(usercontext As UserContextData)
        ' ---- パラメーター設定 ----

        Dim targetRowData As DataRow
        Dim targetRowDicElement As Dictionary(Of String, String)
        Dim targetTable As Shz8perKazeiUriageData.T_Shz8perKazeiUriageDataTable
        ' Reads the first 10% sales row; the table must hold a row or this index throws.
        targetRowData = dataResultDs.Shz10PerKazeiUriage.T_Shz10PerKazeiUriage(0)
        targetTable = dataResultDs.Shz8perKazeiUriage.T_Shz8perKazeiUriage
        Dim targetRow As Shz8perKazeiUriageData.T_Shz8perKazeiUriageRow = targetTable.NewT_Shz8perKazeiUriageRow()

        ' As in the 8%-to-10% direction, the map comes from the target's columns, here those of
        ' the 8% sales table.
        targetRowDicElement = New Dictionary(Of String, String)

        'パラメータのディクショナリー作成。カラム追加時が容易にする
        For Each col As DataColumn In targetTable.Columns
            ' Skips RowVersion and LastUpdateTime by exact, case-sensitive name.
            If Not {"RowVersion", "LastUpdateTime"}.Contains(col.ColumnName) Then
                targetRowDicElement.Add(col.ColumnName, String.Empty)
            End If
        Next
        'パラメータのディクショナリー上書き
        targetRowDicElement("JimushoID") = "JimushoID"
        targetRowDicElement("NaibuID") = "NaibuID"
        ' Only the two identifiers and the shotoku name copy across; every other 8% column,
        ' amounts included, gets no source.
        targetRowDicElement("KazeiUriageShotokuName") = "KazeiUriageShotokuName"

        '消費税転記元のリスト内容をコピー
        CopyRowData(targetRow, targetRowData, targetRowDicElement, usercontext.User.UserID)

        ' Set after CopyRowData so this fixed value replaces whatever the copy left in the column.
        ' Unlike the to-10% directions, no CR/LF handling is applied to the shotoku name here.
        targetRow.KazeiUriageZeiTekiyoKbn = "1"
        ' Replaces row 0 of the 8% sales table with the new row.
        If targetTable.Rows.Count > 0 Then
            targetTable.Rows.RemoveAt(0)
        End If
        '行を追加する
        targetTable.AddT_Shz8perKazeiUriageRow(targetRow)
        ' Commits so the new 8% row is left Unchanged.
        targetTable.AcceptChanges()
    End Sub
#End Region
#End Region

#Region "10%用課税仕入データ作成"
#Region "V272課税仕入データ を 10%課税仕入データに転記する"

    ''' <summary>
    ''' V272課税仕入データ を 10%課税仕入データに転記する
    ''' </summary>
    ''' <param name="usercontext">ユーザーセッション情報</param>
    Private Sub Set10PerKazeiShiireDataFromV272KazeiShiire(usercontext As UserContextData)
        ' ---- パラメーター設定 ----

        Dim targetRowData As DataRow
        Dim targetRowDicElement As Dictionary(Of String, String)
        Dim targetTable As Shz10PerKazeiShiireData.T_Shz10PerKazeiShiireDataTable
        ' Reads the first V272 purchase row; the table must hold a row or this index throws.
        targetRowData = dataResultDs.ShzV272KazeiShiire.T_ShzV272KazeiShiire(0)
        targetTable = dataResultDs.Shz10PerKazeiShiire.T_Shz10PerKazeiShiire
        ' Detached row in the 10% purchase schema, added only after the old row is removed.
        Dim targetRow As Shz10PerKazeiShiireData.T_Shz10PerKazeiShiireRow = targetTable.NewT_Shz10PerKazeiShiireRow()

        targetRowDicElement = New Dictionary(Of String, String) _
        From { _
                {"JimushoID", "JimushoID"},
                {"NaibuID", "NaibuID"},
                {"KazeiShiireKingaku1", String.Empty},
                {"KazeiShiireKingaku1D", "KazeiShiireKingaku3"},
                {"KazeiShiireKingaku1DKbn", String.Empty},
                {"KazeiShiireKingaku1E", String.Empty},
                {"KazeiShiireKingaku1EKbn", String.Empty},
                {"KazeiShiireKingaku1F", String.Empty},
                {"KazeiShiireKingaku1FKbn", String.Empty},
                {"KazeiShiireKingaku2", String.Empty},
                {"KazeiShiireKingaku2D", "KazeiShiireKingaku6"},
                {"KazeiShiireKingaku2DKbn", String.Empty},
                {"KazeiShiireKingaku2E", String.Empty},
                {"KazeiShiireKingaku2EKbn", String.Empty},
                {"KazeiShiireKingaku2F", String.Empty},
                {"KazeiShiireKingaku2FKbn", String.Empty},
                {"KazeiShiireKingaku3", String.Empty},
                {"KazeiShiireKingaku3D", "KazeiShiireKingaku9"},
                {"KazeiShiireKingaku3DKbn", String.Empty},
                {"KazeiShiireKingaku3E", String.Empty},
                {"KazeiShiireKingaku3EKbn", String.Empty},
                {"KazeiShiireKingaku3F", String.Empty},
                {"KazeiShiireKingaku3FKbn", String.Empty},
                {"KazeiShiireShotokuName", "KazeiShiireShotokuName"},
                {"KazeiShiireKingaku4", "KazeiShiireKingaku10"},
                {"KazeiShiireKingaku4D", "KazeiShiireKingaku10"},
                {"KazeiShiireKingaku4E", String.Empty},
                {"KazeiShiireKingaku4F", String.Empty},
                {"KazeiShiireKingaku4FKbn", String.Empty},
                {"KazeiShiireKingaku5", "KazeiShiireKingaku11"},
                {"KazeiShiireKingaku5D", "KazeiShiireKingaku11"},
                {"KazeiShiireKingaku5E", String.Empty},
                {"KazeiShiireKingaku5F", String.Empty},
                {"KazeiShiireKingaku5FKbn", String.Empty},
                {"KazeiShiireKingaku6", String.Empty},
                {"KazeiShiireKingaku6D", "KazeiShiireKingaku12"},
                {"KazeiShiireKingaku6E", String.Empty},
                {"KazeiShiireKingaku6F", String.Empty},
                {"KazeiShiireKingaku7", "KazeiShiireKingaku13"},
                {"KazeiShiireKingaku7D", "KazeiShiireKingaku13"},
                {"KazeiShiireKingaku7E", String.Empty},
                {"KazeiShiireKingaku7F", String.Empty},
                {"KazeiShiireKingaku7FKbn", String.Empty},
                {"KazeiShiireKingaku8", "KazeiShiireKingaku14"},
                {"KazeiShiireKingaku8D", "KazeiShiireKingaku14"},
                {"KazeiShiireKingaku8E", String.Empty},
                {"KazeiShiireKingaku8F", String.Empty},
                {"KazeiShiireKingaku8FKbn", String.Empty},
                {"KazeiShiireKingaku9", String.Empty},
                {"KazeiShiireKingaku9D", "KazeiShiireKingaku15"},
                {"KazeiShiireKingaku9E", String.Empty},
                {"KazeiShiireKingaku9F", String.Empty},
                {"KazeiShiireKingaku10", String.Empty},
                {"KazeiShiireKingaku10D", "KazeiShiireKingaku16"},
                {"KazeiShiireKingaku10E", String.Empty},
                {"KazeiShiireKingaku10F", String.Empty},
                {"KazeiShiireKaribarai11", "KazeiShiireKaribarai"},
                {"KazeiShiireZeikomi11", "KazeiShiire16Zeikomi"},
                {"KazeiShiireKingaku11", "KazeiShiireKingaku17"},
                {"KazeiShiireKaribarai12", String.Empty},
                {"KazeiShiireZeikomi12", String.Empty},
                {"KazeiShiireKingaku12", String.Empty},
                {"KazeiShiireKaribarai13", String.Empty},
                {"KazeiShiireZeikomi13", String.Empty},
                {"KazeiShiireKingaku13", String.Empty}
              }
        '消費税転記元のリスト内容をコピー
        CopyRowData(targetRow, targetRowData, targetRowDicElement, usercontext.User.UserID)
        ' Runs after the copy so it acts on the shotoku name taken from V272.
        RemoveColumnValueCrLf(targetRow, "KazeiShiireShotokuName")

        ' Replaces row 0 of the 10% purchase table with the new row.
        If targetTable.Rows.Count > 0 Then
            targetTable.Rows.RemoveAt(0)
        End If
        '行を追加する
        targetTable.AddT_Shz10PerKazeiShiireRow(targetRow)
        ' Commits so the new row is left Unchanged rather than Added.
        targetTable.AcceptChanges()
    End Sub
#End Region


#End Region

#End Region

End Class
