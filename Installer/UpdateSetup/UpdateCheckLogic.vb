' Checks whether an installed subsystem may be updated, then applies the update from the ePAP
' folder beside the running executable. Unless the mode is SilentWithNoMutexNoCheck, UpdateCheck
' runs a chain of gates: the registry install record, the machine type, running application
' processes, logged-in and mobile users, the version match and the backup state. The first gate
' that fails returns an UpdateResult. When every gate passes, the method sets the setup flag in
' the database and stops the backup process and services. The copy phase then mirrors the payload
' into ePAPpath through GetAllFiles and CopyFiles, optionally runs the SQL batch, and records the
' version and history. Its Finally block restarts what was stopped.
Imports System.Management
Imports Jalnorex.Ixvorio.Framework

Public Class UpdateCheckLogic
    ''' <summary>
    ''' Destination root for CopyFiles. It is set at the start of UpdateCheck, so GetAllFiles and
    ''' CopyFiles may only run after that. Relative paths are appended to it directly, so it needs a
    ''' trailing separator.
    ''' </summary>
    Private ePAPpath As String

    Public Function UpdateCheck( _
            ByVal IniSubSystemID As String, _
            ByVal IniDataVersion As String, _
            ByVal iniModuleID As String, _
            ByVal iniModuleName As String, _
            ByVal iniDocumentPath As String, _
            ByVal IniInstallVersion As String, _
            ByVal iniSQLFlg As String, ByVal installMode As UpdateUtil.InstallMode) As UpdateResult

        Dim rResult As New UpdateResult
        ePAPpath = Library.RegUtil.GetSettingString("ePAPFolder", "Systeminfo")
        Dim updatDac As New UpdateDac
        'サブシステムインストールバージョン情報を用意
        Dim strModuleIDVerList() As String
        'インストールバージョン
        Dim iniModuleIDVerList() As String
        Dim SSId As String
        Dim RegStr As String
        Dim objService As New ServiceUtil
        Dim SubFolder As String

        ' SSId names the registry value that holds the installed version. With IniSubSystemID "S1"
        ' and IniDataVersion "2" it is "S12"; with "0" it is just "S1". The same name is read at
        ' the version check and written after a successful copy.
        If IniDataVersion = "0" Then
            '旧セキュアバージョン
            SSId = IniSubSystemID
        Else
            SSId = IniSubSystemID & IniDataVersion
        End If

        UpdateUtil.LogOut(installMode.ToString & "モードで実行中")

        ' SilentWithNoMutexNoCheck skips every gate, the setup flag and the service stop, and goes
        ' straight to the copy phase.
        If installMode <> UpdateUtil.InstallMode.SilentWithNoMutexNoCheck Then


            Dim nowAuth As String = Library.RegUtil.GetSettingString("LocalType", "SystemInfo")
            UpdateUtil.LogOut("サブシステムのインストールチェック中")
            ' The install record is the value named by IniDataVersion under
            ' InstallInfo\ProductID\<subsystem>. A Nothing result means the subsystem was never
            ' set up.
            Dim chk As String = Library.RegUtil.GetSettingString(IniDataVersion, "InstallInfo\ProductID\" & IniSubSystemID)
            If chk Is Nothing Then
                UpdateUtil.LogOut("エラー：アップデート対象のサブシステムがセットアップされておりません。")

                ' Only the two normal modes report this as an error (-3 with a message). The
                ' silent modes return 0, so the caller ends quietly without updating.
                If installMode = UpdateUtil.InstallMode.Normal Or installMode = UpdateUtil.InstallMode.NormalWithNoMutexNoCheck Then

                    rResult.rCode = -3

                    rResult.msg = "アップデート対象のサブシステムがセットアップされておりません。"

                Else

                    rResult.rCode = 0

                End If

                Return rResult
            End If

            UpdateUtil.LogOut("クライアントのチェック中")
            ' サーバかスタンドアロンの場合
            If nowAuth = "1" Or nowAuth = "2" Then
                'サーバ or スタンドアロン
            Else
                UpdateUtil.LogOut("エラー：サーバまたはスタンドアロン以外ではアップデートできません。")

                rResult.rCode = -3

                rResult.msg = "サーバまたはスタンドアロン以外ではアップデートできません。"


                Return rResult

            End If



            ' An exception anywhere in the process check is only logged, so a WMI failure lets the
            ' update continue.
            Try

                UpdateUtil.LogOut("ePAP起動中のプロセスチェック中")
                '***** 画面起動中チェック　ここから *****
                Using win32_process_search As New ManagementObjectSearcher
                Dim win32_process_collect As ManagementObjectCollection
                Dim win32_process_object As ManagementObject
                Dim BootInformation As String = ""
                ' GetOwner writes its output arguments into this array; with a single slot,
                ' owner(0) receives the owning user name.
                Dim owner(0) As Object

                win32_process_search.Query.QueryString = _
                   "SELECT * FROM Win32_Process WHERE " & _
                   "Name='Ixvorio.exe' or Name='ePAPR.exe'"

                win32_process_collect = win32_process_search.Get()

                Using win32_process_collect
                For Each win32_process_object In win32_process_collect
                    win32_process_object.InvokeMethod("GetOwner", owner)
                    BootInformation &= "　･ " & CStr(owner(0)) & vbCrLf
                Next
                End Using

                ' Any running Ixvorio.exe or ePAPR.exe blocks the update. The message lists one
                ' owner line per process.
                If BootInformation <> "" Then
                    BootInformation = "e-PAPは次のWindowsユーザで使用しています。" & vbCrLf & BootInformation
                    UpdateUtil.LogOut(BootInformation)

                    rResult.rCode = -3

                    rResult.msg = BootInformation

                    Return rResult

                End If
                End Using
                '***** 画面起動中チェック　ここまで *****

            Catch ex As Exception
                UpdateUtil.LogOut("他Windowsアカウントからのアクセスチェックでエラーが発生しました。")
            End Try

            Dim loginDac As New Framework.DataAccess.LoginUserDac
            Dim DatlSet As New DataSet
            ' Any login row for the fixed office ID means a session is open, and the update stops.
            DatlSet = loginDac.SelectLoginALL("Jalnorex00")
            If DatlSet.Tables(0).Rows.Count <> 0 Then

                UpdateUtil.LogOut("エラー：ログイン中のユーザがいます。")
                rResult.rCode = -3

                rResult.msg = "ログイン中のユーザがいます。e-PAPログイン中は処理できません。"

                Return rResult

            End If

            Dim mobileDac As New Framework.DataAccess.MobileControlDac
            Dim DatlSetMob As New DataSet
            ' Likewise, any mobile control row stops the update.
            DatlSetMob = mobileDac.SelectMobileControl("Jalnorex00", Nothing, Nothing, 0)
            If DatlSetMob.Tables(0).Rows.Count <> 0 Then

                UpdateUtil.LogOut("エラー：モバイル中のユーザがいます。")
                rResult.rCode = -3

                rResult.msg = "モバイル中のユーザがいます。モバイル中は処理できません。"

                Return rResult

            End If
            'インストールバージョンの比較値を用意
            UpdateUtil.LogOut("インストールバージョンのチェック中")
            Dim strModuleID As String
            ' Only the first two parts are joined for comparison: package "4.15.7" gives
            ' strModuleID "415". The version needs at least two dot-separated parts, because this
            ' line is outside any Try.
            iniModuleIDVerList = IniInstallVersion.Split(".")
            strModuleID = iniModuleIDVerList(0) & iniModuleIDVerList(1)
            ' A missing registry value makes Split run on Nothing and throw. The empty Catch then
            ' leaves strModuleIDVerList as Nothing, and the next check treats that as not
            ' installed.
            Try
                'サブシステムインストールバージョンを取得
                strModuleIDVerList = Library.RegUtil.GetSettingString(SSId, "InstallInfo\InstallVersion").Split(".")

            Catch ex As Exception

            End Try
            'インストールしていたら
            If strModuleIDVerList Is Nothing = True Then
                UpdateUtil.LogOut("エラー：アップデート対象のサブシステムがセットアップされておりません。")
                If installMode = UpdateUtil.InstallMode.Normal Or installMode = UpdateUtil.InstallMode.NormalWithNoMutexNoCheck Then

                    rResult.rCode = -3

                    rResult.msg = "アップデート対象のサブシステムがセットアップされておりません。"

                Else

                    rResult.rCode = 0

                End If

                Return rResult
            End If
            'インストールバージョンの比較値を用意
            RegStr = strModuleIDVerList(0) & strModuleIDVerList(1)

            'アップデート対象のバージョンとアップデートするバージョンを比較
            If strModuleID <> RegStr Then

                ' Major and minor must match exactly: installed "4.14.3" against package "4.15.7"
                ' compares "414" with "415" and stops here.
                UpdateUtil.LogOut("エラー：対象となるサブシステムのバージョンと異なります。もう一度お確かめください。")

                If installMode = UpdateUtil.InstallMode.Normal Or installMode = UpdateUtil.InstallMode.NormalWithNoMutexNoCheck Then

                    rResult.rCode = -3

                    rResult.msg = "アップデートの必要はありません。"

                Else

                    rResult.rCode = 0

                End If

                Return rResult
            End If
            'インストールバージョンとアップデートするバージョンを比較して、いくつ上かを調べる
            If Library.NullReplace.NInt(strModuleIDVerList(2)) >= Library.NullReplace.NInt(iniModuleIDVerList(2)) Then
                UpdateUtil.LogOut("情報：既にアップデート済みです。アップデートの必要はありません。")
                If installMode = UpdateUtil.InstallMode.Normal Or installMode = UpdateUtil.InstallMode.NormalWithNoMutexNoCheck Then
                    'ダイアログは出す

                    rResult.rCode = -3

                    rResult.msg = "アップデートの必要はありません。"

                Else

                    rResult.rCode = 0

                End If

                Return rResult
            End If

            'インストール実行中フラグを設定する
            Try
                ' From here on the flag is set, so every early return below clears it again, and
                ' the copy-phase Finally clears it at the end. Errors while writing the flag are
                ' ignored.
                updatDac.ePAPSetupFlgUpdate(True)
            Catch ex As Exception
            End Try

            'バックアップ中チェック
            Dim JimushoID As String = "Jalnorex00"
            ' Two signals count as a running backup: the ExecutionChk value read here, and a
            ' BackupExec.TXT marker in the install root or its Backup folder. The marker file is
            ' tested first.
            Dim Result As Boolean = updatDac.GetExecutionChk(JimushoID, Nothing, Nothing)
            If IO.File.Exists(ePAPpath & "Backup\BackupExec.TXT") = True OrElse IO.File.Exists(ePAPpath & "BackupExec.TXT") = True Then
                UpdateUtil.LogOut("自動バックアップ中です。バックアップが終了してからセットアップをおこなってください。")

                rResult.rCode = -3

                rResult.msg = "自動バックアップ中です。バックアップが終了してからセットアップをおこなってください。"

                Try
                    updatDac.ePAPSetupFlgUpdate(False)
                Catch ex As Exception
                End Try
                Return rResult
            End If

            If Result = True Then
                UpdateUtil.LogOut("自動バックアップ中です。バックアップが終了してからセットアップをおこなってください。")

                rResult.rCode = -3

                rResult.msg = "自動バックアップ中です。バックアップが終了してからセットアップをおこなってください。"

                Try
                    updatDac.ePAPSetupFlgUpdate(False)
                Catch ex As Exception
                End Try
                Return rResult
            End If
            'AutoBackupData.exeプロセスを終了させる

            Try
                UpdateUtil.LogOut("e-PAP自動バックアップサービスの停止中...")
                ' The backup executable is killed here, and the copy-phase Finally starts it
                ' again. A failure is logged and the update goes on.
                KillProcess("AutoBackupData.exe")
                UpdateUtil.LogOut("e-PAP自動バックアップサービスを停止しました。...")
            Catch ex As Exception
                UpdateUtil.LogOut("GetProcessesByNameでエラーが発生しました。")
            End Try
            'バックアップサービス停止
            objService.BackupServiceProcessStop()
            'アップデートサービス停止
            objService.UpdateServiceProcessStop()
            'ゆりかごサービス起動停止
            objService.YurikagoServiceProcessStop()


        End If
        SubFolder = AppDomain.CurrentDomain.BaseDirectory & "ePAP"

        'アップデートファイルを上書きコピーする
        Try
            UpdateUtil.LogOut("タイムスタンプで比較しながらアップデート中")
            GetAllFiles(SubFolder)
            ' When iniSQLFlg is "1", SQLUpdate.bat runs from the SQL folder, and the method polls
            ' every 100 ms until the batch exits before it records the version.
            If iniSQLFlg = "1" Then

                Using p As New Process()

                p.StartInfo.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory & "SQL\"
                p.StartInfo.FileName = AppDomain.CurrentDomain.BaseDirectory & "SQL\SQLUpdate.bat"

                ' Taken together, the batch window is shown only in Normal mode; every other mode,
                ' NormalWithNoMutexNoCheck included, runs it hidden.
                If installMode <> UpdateUtil.InstallMode.Normal Or installMode = UpdateUtil.InstallMode.NormalWithNoMutexNoCheck Then
                    p.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                Else
                    p.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                End If
                p.Start()

                Do
                    If p.HasExited = True Then
                        Exit Do
                    End If

                    Threading.Thread.Sleep(100)
                Loop
                End Using

            End If

            ' The version is stored only after the files and SQL succeed. A failed run therefore
            ' keeps the old version and can be retried without being stopped as already updated.
            Library.RegUtil.SaveSettingString(SSId, IniInstallVersion, "InstallInfo\InstallVersion")
            ' History is written only when the framework revision is 4.15 or later.
            If FwkRevCheck() = True Then
                '更新履歴テーブルに追加する
                Using Con As SqlClient.SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
                    Dim tran As SqlClient.SqlTransaction = Nothing
                    Try
                        Con.Open()

                        tran = Con.BeginTransaction()
                        Dim chkCnt As Integer = updatDac.TableCheck(Con, tran)
                        ' Delete then insert, inside one transaction, replaces the entry for this
                        ' subsystem/module pair. When the history table is missing, the count is 0
                        ' and nothing is written.
                        If chkCnt = 1 Then
                            updatDac.Delete_UpdateHistory(IniSubSystemID, iniModuleID, Con, tran, 0)
                            updatDac.Insert_UpdateHistory(IniSubSystemID, iniModuleID, iniModuleName, iniDocumentPath, Con, tran, 0)
                            tran.Commit()
                        End If
                    Catch ex As Exception
                        If tran IsNot Nothing Then
                            tran.Rollback()
                        End If
                        ' The outer Catch logs this wrapped exception and rethrows it, and the
                        ' Finally still runs first.
                        Throw New Framework.Library.Pap05Exception("履歴の更新でエラーが発生しました。", ex)
                    Finally
                        If tran IsNot Nothing Then
                            tran.Dispose()
                        End If
                    End Try

                End Using
            End If

            UpdateUtil.LogOut("アップデートが完了しました。")

            rResult.rCode = 0

            rResult.msg = "アップデートが完了しました。"

            Return rResult
        Catch ex As Exception
            UpdateUtil.LogOut("エラー：アップデートを失敗しました。" & ex.ToString)
            Throw ex
        Finally
            ' Runs after the copy phase, whether it succeeded or failed, for every mode except
            ' SilentWithNoMutexNoCheck. It does not run for the early returns above, because they
            ' come before this Try.
            If installMode <> UpdateUtil.InstallMode.SilentWithNoMutexNoCheck Or installMode = UpdateUtil.InstallMode.NormalWithNoMutexNoCheck Then
                'バックアップサービス再起動
                objService.BackupServiceProcessStart()
                'アップデートサービス再起動
                objService.UpdateServiceProcessStart()
                'ゆりかごサービス起動
                objService.YurikagoServiceProcessStart()
                'AutoBackupData.exeを起動する
                Dim BackupEXEpath As String = Library.RegUtil.GetSettingString("ePAPFolder", "SystemInfo")
                Dim AutoBacBackupDataINFO As New ProcessStartInfo()
                AutoBacBackupDataINFO.FileName = BackupEXEpath & "System\AutoBackupData.exe"
                AutoBacBackupDataINFO.WorkingDirectory = BackupEXEpath & "System\"
                ' Using only releases the Process handle; the started program keeps running and is
                ' not waited for.
                Using BackupProcess As Process = Process.Start(AutoBacBackupDataINFO)
                End Using

                'インストール実行中フラグを解除する
                Try
                    updatDac.ePAPSetupFlgUpdate(False)
                Catch ex As Exception
                End Try
            End If

        End Try

        'ここに来る事はない

    End Function

    ''' <summary>
    ''' Returns True when the revision is at least 4.15: "3.99" gives False, "4.14" False, "4.15"
    ''' True and "5.0" True. Row 0 of the VersionControl table must exist, and a major part of 4
    ''' needs a second part.
    ''' </summary>
    Private Function FwkRevCheck() As Boolean


        Dim updatDac As New UpdateDac
        Dim ds As DataSet = updatDac.GetFwkRevision
        Dim strVer As String = Library.NullReplace.NStr(ds.Tables("VersionControl").Rows(0)("Revision"))
        Dim strver2() As String = strVer.Split(".")

        If Library.NullReplace.NInt(strver2(0)) < 4 Then

            Return False

        ElseIf Library.NullReplace.NInt(strver2(0)) > 4 Then

            Return True

        Else

            If Library.NullReplace.NInt(strver2(1)) < 15 Then

                Return False

            Else

                Return True

            End If

        End If

    End Function
    ''ファイル全部をGET（再帰）
    Private Sub GetAllFiles(ByVal folderPath As String)
        '指定フォルダ内のすべてのファイルを取得
        Dim strFolder As String
        ' Copies a folder's own files before descending into each subfolder, so the tree is
        ' handled depth-first. Any failure propagates to UpdateCheck.
        Try
            Dim strFiles() As String

            strFiles = IO.Directory.GetFiles(folderPath)
            CopyFiles(strFiles)
            'サブフォルダも取得
            Dim strCurrentCopyFiles() As String = IO.Directory.GetDirectories(folderPath)
            For Each strFolder In strCurrentCopyFiles

                GetAllFiles(strFolder)
            Next
        Catch ex As Exception

            Throw ex
        End Try
    End Sub
    'ファイル移動
    Private Sub CopyFiles(ByVal copyFileListPath() As String)
        Dim addPath As String
        Dim provisionalFilePath As String
        Try

            ' The destination is the source path with BaseDirectory and "ePAP\" cut off, placed
            ' under ePAPpath. For example, base "C:\Setup\", source "C:\Setup\ePAP\System\a.dll"
            ' and ePAPpath "D:\App\" give "D:\App\System\a.dll".
            If copyFileListPath.Length > 0 Then

                For i As Integer = 0 To copyFileListPath.Length - 1
                    Dim sPath = AppDomain.CurrentDomain.BaseDirectory
                    addPath = ePAPpath & copyFileListPath(i).Remove(0, sPath.Length + "ePAP\".Length)
                    If Not IO.Directory.Exists(IO.Path.GetDirectoryName(addPath)) Then
                        'ディレクトリが存在しない場合
                        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(addPath))

                    End If
                    ' A missing file is copied as it is. An existing file is replaced only when
                    ' the source has a later last-write time, so a target that is equal or newer
                    ' stays untouched.
                    If Not IO.File.Exists(addPath) Then
                        'ファイルが存在しない場合
                        IO.File.Copy(copyFileListPath(i), addPath)
                    Else
                        'タイムスタンプ比較
                        Dim modifyTime As DateTime = IO.File.GetLastWriteTime(addPath)
                        Dim copyTime As DateTime = IO.File.GetLastWriteTime(copyFileListPath(i))
                        If DateTime.Compare(copyTime, modifyTime) > 0 Then

                            ' Resetting attributes lets a read-only target be deleted, and the
                            ' second reset leaves the replaced copy writable.
                            IO.File.SetAttributes(addPath, IO.FileAttributes.Normal)
                            IO.File.Delete(addPath)
                            IO.File.Copy(copyFileListPath(i), addPath)
                            IO.File.SetAttributes(addPath, IO.FileAttributes.Normal)

                        End If

                    End If

                Next
                '移動元のファイル上書きで落ちる可能性あり

            End If
        Catch ex As Exception
            UpdateUtil.LogOut("エラー：アップデートを失敗しました。" & ex.ToString)
            Throw ex
        End Try

    End Sub
    ''' <summary>
    ''' プロセスを強制終了する関数
    ''' </summary>
    ''' <param name="ArgPrcName">強制終了するプロセス名</param>
    Public Sub KillProcess(ByVal ArgPrcName As String)
        ' Scans every process through WMI and kills each one whose trimmed, upper-cased
        ' Description equals the given name, so the match ignores case and every instance is
        ' ended. Exceptions are rethrown once the searcher and collection are disposed.
        Dim myProcess As Process = New Process()
        Dim myManagementObjectSearcher As ManagementObjectSearcher = New ManagementObjectSearcher()
        Dim mo As ManagementObject
        Dim moc As ManagementObjectCollection

        Try
            Dim CheckTagetProcess As String

            myManagementObjectSearcher.Query.QueryString = "SELECT * FROM Win32_Process"

            moc = myManagementObjectSearcher.Get()

            For Each mo In moc

                CheckTagetProcess = UCase(mo.Item("Description").ToString()).Trim()

                If CheckTagetProcess.Equals(UCase(Trim(ArgPrcName))) = True Then

                    myProcess = Process.GetProcessById(CInt(mo.Item("ProcessId").ToString()))

                    myProcess.Kill()
                    myProcess.Dispose()

                End If

            Next

        Catch ex As Exception
            Throw ex

        Finally

            If moc IsNot Nothing Then moc.Dispose()
            myManagementObjectSearcher.Dispose()
            myProcess = Nothing
            myManagementObjectSearcher = Nothing
            moc = Nothing
            mo = Nothing

        End Try

    End Sub
End Class
