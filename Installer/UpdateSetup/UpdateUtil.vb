' Shared helpers for the updater: the InstallMode values that steer UpdateCheck, reading settings
' from Update.ini beside the executable, appending to a daily log file, and showing a message box.
' LogOut reads ModuleID from Update.ini on every call, so each log line names the module being
' installed.
Imports Jalnorex.Ixvorio.Framework

Public Class UpdateUtil

    ''' <summary>
    ''' UpdateCheck reports refusals as errors only for Normal and NormalWithNoMutexNoCheck, and
    ''' SilentWithNoMutexNoCheck skips all of its gates and service handling.
    ''' </summary>
    Public Enum InstallMode
        '通常モード
        Normal = -1
        'サイレントモード
        Silent = 0
        'サイレントモード（ミューテックスなし）
        SilentWithNoMutex = 1
        'サイレントモード（全てなし）
        SilentWithNoMutexNoCheck = 2
        '通常モード（全てなし）
        NormalWithNoMutexNoCheck = 3
    End Enum

    '---------------------------------------------------------------------------------
    ' <summary>
    '     Update.iniから設定値を取得する</summary>
    ' <param name="Section">セクション名</param>
    ' <param name="key">キー</param>
    ' <param name="DefaultValue">デフォルト値</param>
    ' <returns>Update.iniから取得した値</returns>
    '---------------------------------------------------------------------------------
    Public Shared Function GetUpdateIni(ByVal Section As String, ByVal key As String, Optional ByVal DefaultValue As String = "") As String
        'Update.iniパス
        Dim FilePath As String = System.AppDomain.CurrentDomain.BaseDirectory + "Update.ini"
        Return Library.IniFileUtil.GetIni(Section, key, DefaultValue, FilePath)
    End Function

    '---------------------------------------------------------------------------------
    ' <summary>
    '     ログを出力する</summary>
    '---------------------------------------------------------------------------------
    Public Shared Sub LogOut(ByVal Message As String)
        'ログファイルの出力場所
        Dim ModuleID As String = GetUpdateIni("Updateinfo", "ModuleID")
        ' The yyyyMMdd prefix gives one log file per day under the user's application data folder,
        ' and the folder is created when missing.
        Dim LogPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\JalnorexSoftware\ePAP\Temp\" + Format(Now, "yyyyMMdd") + "UpdateSetup.Log"
        Dim objStreamWriterLog As System.IO.StreamWriter = Nothing
        Dim fileInfo As New System.IO.FileInfo(LogPath)

        If Not (System.IO.Directory.Exists(fileInfo.DirectoryName)) Then
            '存在しないとき
            System.IO.Directory.CreateDirectory(fileInfo.DirectoryName)
        End If

        Try
            ' The file is opened in append mode with Shift_JIS encoding. A write error is
            ' rethrown, so a logging failure also fails the caller.
            objStreamWriterLog = New System.IO.StreamWriter(LogPath, True, System.Text.Encoding.GetEncoding("Shift_JIS"))
            objStreamWriterLog.Write(Now & " [" & ModuleID & "] " & Message & vbCrLf)
        Catch ex As Exception
            Throw
        Finally
            If objStreamWriterLog IsNot Nothing Then objStreamWriterLog.Close()
        End Try
    End Sub

    ''' <summary>
    '''   メッセージを表示する
    ''' </summary>
    ''' <param name="msg">メッセージ</param>
    ''' <param name="msgboxStyle">MsgBoxStyleの値またはstyleプロパティにアクセス権を与えるオプションのMsgBoxResultの値</param>
    ''' <param name="title">メッセージボックスのタイトルバーに表示する文字列。</param>
    ''' <returns>MsgBoxResult値の１つ</returns>
    Public Shared Function ShowMessage(ByVal msg As String, Optional ByVal msgboxStyle As Microsoft.VisualBasic.MsgBoxStyle = Microsoft.VisualBasic.MsgBoxStyle.OkOnly, Optional ByVal title As String = "e-PAPシステム") As Microsoft.VisualBasic.MsgBoxResult
        ' A thin wrapper over MsgBox, with OkOnly and a fixed title as defaults.
        Return MsgBox(msg, msgboxStyle, title)
    End Function

End Class
