' Reads and clears the splash-window flag kept in T_FwkVersionControl for one JimushoID and
' SubSystemID, taken from the user context, and one DataVersion given by the caller.
' IsDisplaySplash and GetSplashInfo run their selects through the inherited ExecSelect with
' GetMyDataSet, so the results land in a table named Flg. SetNotDisplaySplash writes the flag back
' to 0 through ExecUpdate, after which IsDisplaySplash returns False for the same key.
Imports Jalnorex.Ixvorio.Framework.Data


Public Class KaiseiSplashDac
    Inherits DacBase

    ''' <summary>
    ''' 表示判定取得
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="DataVersion">バージョン</param>
    ''' <returns>「T_FwkVersionControl」のスプラッシュ表示判定</returns>
    Public Function IsDisplaySplash(ByVal UserContext As UserContextData, ByVal DataVersion As Integer) As Boolean
        Dim Param As New ParameterCollection
        Dim strSql As String
        Dim resultDs As DataSet

        strSql = "SELECT SplashWindowFlg FROM T_FwkVersionControl WHERE JimushoID = @JimushoID AND SubSystemID = @SubSystemID AND DataVersion = @DataVersion"
        Call Param.Add("@JimushoID", UserContext.JimushoID)
        Call Param.Add("@SubSystemID", UserContext.SubSystemID)
        Call Param.Add("@DataVersion", DataVersion)

        'SQLを実行
        resultDs = ExecSelect(strSql, Param, AddressOf GetMyDataSet, 0)
        ' A missing result, no matching row or a NULL flag all count as not showing the splash.
        ' Otherwise CBool turns the first column into the answer, so a bit value of 1 gives True
        ' and 0 gives False.
        If resultDs Is Nothing OrElse resultDs.Tables("Flg").Rows.Count = 0 Then
            Return False
        End If

        Dim o As Object = resultDs.Tables("Flg").Rows(0).Item(0)
        If IsDBNull(o) Then
            Return False
        End If

        Return CBool(o)
    End Function
    ''' <summary>
    ''' 表示判定の解除
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="DataVersion">バージョン</param>
    Public Sub SetNotDisplaySplash(ByVal UserContext As UserContextData, ByVal DataVersion As Integer)
        Dim Param As New ParameterCollection
        Dim strSql As String

        ' Also records the updating user and the database server's current time. Rows with other
        ' DataVersion values keep their flags.
        strSql = "UPDATE T_FwkVersionControl SET SplashWindowFlg = 0, LastUpdateUserID = @LastUpdateUserID, LastUpdateTime = getdate() WHERE JimushoID = @JimushoID AND SubSystemID = @SubSystemID AND DataVersion = @DataVersion"
        Call Param.Add("@LastUpdateUserID", UserContext.User.UserID)
        Call Param.Add("@JimushoID", UserContext.JimushoID)
        Call Param.Add("@SubSystemID", UserContext.SubSystemID)
        Call Param.Add("@DataVersion", DataVersion)

        'SQLを実行
        ExecUpdate(strSql, Param, 0)

    End Sub

    ''' <summary>
    ''' データセットの作成
    ''' </summary>
    ''' <returns>DataSet</returns>
    Private Function GetMyDataSet() As DataSet
        ' The table name Flg must match the name that IsDisplaySplash reads after ExecSelect.
        Dim NewDs As New DataSet
        NewDs.Tables.Add("Flg")
        Return NewDs
    End Function

    ''' <summary>
    ''' バージョンコントロールの情報を取得する
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="DataVersion">バージョン</param>
    ''' <returns>「T_FwkVersionControl」の必要部分</returns>
    Public Function GetSplashInfo(ByVal UserContext As UserContextData, ByVal DataVersion As Integer) As DataSet
        Dim Param As New ParameterCollection
        Dim strSql As String
        Dim resultDs As DataSet

        strSql = "SELECT Revision, DisplayVersion, SplashWindowFlg, VersionUpdateTime FROM T_FwkVersionControl WHERE JimushoID = @JimushoID AND SubSystemID = @SubSystemID AND DataVersion = @DataVersion"
        Call Param.Add("@JimushoID", UserContext.JimushoID)
        Call Param.Add("@SubSystemID", UserContext.SubSystemID)
        Call Param.Add("@DataVersion", DataVersion)

        'SQLを実行
        resultDs = ExecSelect(strSql, Param, AddressOf GetMyDataSet, 0)

        ' Returned as it is, so callers read Revision, DisplayVersion, SplashWindowFlg and
        ' VersionUpdateTime from its Flg table and must handle an empty table themselves.
        Return resultDs

    End Function
End Class
