' Data access for the update flow, built on the Exec helpers of DacBase with parameterized SQL. It
' covers history rows, the backup-running check, the setup flag, a table-existence count and the
' framework revision. A method that takes an optional connection and transaction uses the caller's
' connection when one is given. That lets UpdateCheck wrap the history delete and insert in one
' transaction; otherwise the overload that manages its own connection is used. UpdateCheck passes
' 0 for DataVersion, the same value the other methods pass.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

''' <summary>
''' Every statement here uses the fixed JimushoID "Jalnorex00", except GetExecutionChk, which
''' takes the ID as an argument.
''' </summary>
Public Class UpdateDac
    Inherits Framework.DataAccess.DacBase
    '---------------------------------------------------------------
    ' <summary>
    ' アップデート履歴の登録</summary>
    ' <param name="SubSystemID">サブシステムID</param>
    ' <param name="ModuleID">モジュールID</param>
    ' <param name="ModuleName">帳票名</param>
    ' <param name="con">コネクション</param>
    ' <param name="trans">トランザクション</param>
    '---------------------------------------------------------------
    Public Function Insert_UpdateHistory( _
                        ByVal SubSystemID As String, _
                        ByVal ModuleID As String, _
                        ByVal ModuleName As String, _
                        ByVal PDFDocumentPath As String, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As Integer

        ' UpdateDate and LastUpdateTime each read Date.Now as they are added, so the two can
        ' differ slightly. The method returns whatever ExecInsert reports.
        Dim sql As String = String.Empty
        Dim parameters As New ParameterCollection

        sql &= "INSERT INTO M_FwkUpdateHistory "
        sql &= "(JimushoID, SubSystemID, ModuleID, ModuleName, UpdateDate, DocumentPath, LastUpdateTime) "
        sql &= "VALUES "
        sql &= "(@JimushoID, @SubSystemID, @ModuleID, @ModuleName, @UpdateDate, @DocumentPath, @LastUpdateTime)"

        parameters.Add("@JimushoID", "Jalnorex00")
        parameters.Add("@SubSystemID", SubSystemID)
        parameters.Add("@ModuleID", ModuleID)
        parameters.Add("@ModuleName", ModuleName)
        parameters.Add("@UpdateDate", Date.Now)
        parameters.Add("@DocumentPath", PDFDocumentPath)
        parameters.Add("@LastUpdateTime", Date.Now)

        ' Without a connection, the base class opens its own; trans is used only together with
        ' con.
        If con Is Nothing Then
            Return ExecInsert(sql, parameters, DataVersion)
        Else
            Return ExecInsert(con, trans, sql, parameters, DataVersion)
        End If

    End Function
    '---------------------------------------------------------------
    ' <summary>
    ' アップデート履歴の削除</summary>
    '---------------------------------------------------------------
    Public Function Delete_UpdateHistory( _
                  ByVal SubSystemID As String,
                  ByVal ModuleID As String,
                  Optional ByVal con As SqlClient.SqlConnection = Nothing,
                  Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                  Optional ByVal DataVersion As Integer = 0) As Integer

        ' Removes every history row for the subsystem/module pair. UpdateCheck calls this just
        ' before Insert_UpdateHistory, so the pair ends with one fresh row.
        Dim Cnt As Integer
        Dim sql As String = String.Empty
        Dim parameters As New ParameterCollection

        sql &= "Delete From "
        sql &= " M_FwkUpdateHistory"
        sql &= " Where JimushoID = @JimushoID"
        sql &= " And SubSystemID = @SubSystemID"
        sql &= " And ModuleID = @ModuleID"

        parameters.Add("@JimushoID", "Jalnorex00")
        parameters.Add("@SubSystemID", SubSystemID)
        parameters.Add("@ModuleID", ModuleID)

        If con Is Nothing Then
            Cnt = ExecDelete(sql, parameters, DataVersion)
        Else
            Cnt = ExecDelete(con, trans, sql, parameters, DataVersion)
        End If

        Return Cnt
    End Function
    '---------------------------------------------------------------
    ' <summary>
    '     実行チェックの取得</summary>
    ' <param name="JimushoID">事務所ID</param>
    ' <returns>実行チェック</returns>
    '---------------------------------------------------------------
    Public Function GetExecutionChk(ByVal JimushoID As String _
                            , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                            , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                            ) As Boolean

        ' Reads ExecutionChk from the backup info row for the given ID and converts the scalar
        ' with NBool. UpdateCheck treats True as a backup in progress.
        Dim Parameters As New ParameterCollection
        Dim tmpret As Boolean
        Dim SQL As String = "select ExecutionChk from M_CmmBackupInfo "
        SQL &= "where "
        SQL &= "JimushoID = @JimushoID "

        Parameters.Add("@JimushoID", JimushoID)
        If con Is Nothing Then
            tmpret = NBool(ExecScalar(SQL, Parameters, 0))
        Else
            tmpret = NBool(ExecScalar(con, trans, SQL, Parameters, 0))
        End If
        Return tmpret
    End Function
    ''' <summary>
    '''     ePAPセットアップフラグをアップデートする。
    ''' </summary>
    ''' <param name="ePAPSetupFlg">ePAPセットアップ中:True,それ以外:False</param>
    Public Sub ePAPSetupFlgUpdate(ByVal ePAPSetupFlg As Boolean)

        ' There is no connection parameter, so this always runs on its own connection, outside the
        ' history transaction.
        Dim Parameters As New ParameterCollection
        Dim SQL As String = "UPDATE M_FwkSystemInfo set "
        SQL &= "ePAPSetupFlg = @ePAPSetupFlg "
        SQL &= "where "
        SQL &= "JimushoID = @JimushoID "

        Parameters.Add("@JimushoID", "Jalnorex00")
        Parameters.Add("@ePAPSetupFlg", ePAPSetupFlg)

        ExecUpdate(SQL, Parameters, 0)

    End Sub
    '---------------------------------------------------------
    ' <summary>
    '     テーブルチェック(M_FwkUpdateHistory)</summary>
    ' <returns>件数</returns>
    '---------------------------------------------------------
    Public Function TableCheck(Optional ByVal con As SqlClient.SqlConnection = Nothing _
                            , Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing _
                            ) As Integer

        ' OBJECT_ID yields NULL for a missing table, so the count is 1 when M_FwkUpdateHistory
        ' exists and 0 when it does not. con and trans are passed on even when they are Nothing.
        Dim Parameters As New ParameterCollection
        Dim sql As String = "SELECT count(*) FROM dbo.sysobjects WHERE id = OBJECT_ID(N'M_FwkUpdateHistory')"
        Dim cnt As Integer = NInt(ExecScalar(con, trans, sql, Parameters, 0))
        Return cnt

    End Function


    ''' <summary>
    ''' フレームワークのリビジョン番号を返す
    ''' </summary>
    Public Function GetFwkRevision() As DataSet

        '実行SQL
        Dim sql As String =
            "SELECT Revision FROM T_FwkVersionControl " &
            "WHERE JimushoID = 'Jalnorex00' AND SubSystemID = 'Fwk'"

        ' GetVersionControl is the DataSet factory; it supplies the table name VersionControl,
        ' which FwkRevCheck reads by name.
        Dim parameters As New ParameterCollection
        'データセットの取得
        Return ExecSelect(sql, parameters, AddressOf GetVersionControl, 0)

    End Function
    ''' <summary>
    ''' データセット
    ''' </summary>
    Private Function GetVersionControl() As DataSet

        Dim ds As New DataSet

        ds.Tables.Add("VersionControl")

        Return ds

    End Function

End Class
