' Runs an update setup: Main turns the command-line arguments into an install mode, and
' UpdateSetup gates the run, reads module details from the update ini, runs RepairRivision.exe,
' then hands off to UpdateCheckLogic.UpdateCheck. The gates are a named mutex (Normal and Silent
' modes only), a prerequisite version from the registry and, in interactive modes, an OK/Cancel
' prompt. The resulting code becomes the process exit code: -3 when setup is aborted and -2 when
' an exception reaches Main. ServiceUtil starts or stops three Windows services by name and logs
' failures instead of throwing them.
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.ServiceProcess
Imports System.Management
Imports System.Threading

Public Class ePAPUpdateSetup

    Public Function UpdateSetup(ByVal installMode As UpdateUtil.InstallMode) As Integer
        Dim m As Mutex = Nothing
        Dim UtilCls As New UpdateUtil
        Try
            '通常インストール、サイレントインストール時
            If installMode = UpdateUtil.InstallMode.Normal Or installMode = UpdateUtil.InstallMode.Silent Then
                ' The mutex is tried with a zero timeout, so a second instance fails at once
                ' rather than waiting. The NoMutex modes skip this block and leave m as Nothing.
                m = New Mutex(False, "Jalnorex.Ixvorio.{213EF2D3-2967-46aa-991B-4AC0CEBC3267}")
                If Not m.WaitOne(0, False) Then
                    ' m is cleared because this process does not own the mutex. Otherwise the
                    ' Finally block would call ReleaseMutex on it, which throws for a non-owner.
                    m = Nothing
                    UpdateUtil.ShowMessage("e-PAPシステムが起動中です。", MsgBoxStyle.OkOnly, "e-PAPシステム")
                    UpdateUtil.LogOut("e-PAPシステムが起動中です。セットアップを中断しました。")
                    Return -3
                End If
            End If

            '前提バージョンチェック
            Dim CheckVer As String = RegUtil.GetSettingString("Fwk", "InstallInfo\InstallVersion")
            ' This is a plain string comparison, so it orders versions correctly only while they
            ' keep the same fixed-width layout. For example, "2014_025.999.999" sorts below
            ' "2014_026.100.000" and aborts with -3. An empty or Nothing value also sorts lower
            ' and aborts. The check runs in every mode, including the NoCheck ones.
            If CheckVer < "2014_026.100.000" Then
                UpdateUtil.ShowMessage("平成26年10月サービスパックのセットアップが未実施です。" & vbCrLf _
                                & "平成26年10月サービスパックのセットアップのセットアップをおこなってください。", MsgBoxStyle.OkOnly, "e-PAPシステム")
                UpdateUtil.LogOut("平成26年10月サービスパックのセットアップが未実施です。" & vbCrLf _
                                & "平成26年10月サービスパックのセットアップをおこなってください。")
                Return -3
            End If

            'UpdateIniからの取得
            Dim SubSysID As String = UpdateUtil.GetUpdateIni("Updateinfo", "SubSystemID", "")
            ' Missing ini keys come back as empty strings and are passed unchanged to UpdateCheck.
            Dim DatVer As String = UpdateUtil.GetUpdateIni("Updateinfo", "DataVersion", "")
            Dim InstallVer As String = UpdateUtil.GetUpdateIni("Updateinfo", "InstallVersion", "")
            Dim ModuleID As String = UpdateUtil.GetUpdateIni("Updateinfo", "ModuleID", "")
            Dim ModuleName As String = UpdateUtil.GetUpdateIni("Updateinfo", "ModuleName", "")
            Dim DocPath As String = UpdateUtil.GetUpdateIni("Updateinfo", "DocumentPath", "")
            Dim SQLFlg As String = UpdateUtil.GetUpdateIni("Updateinfo", "SQLFlg", "")

            ' Only the two interactive modes ask for confirmation. Any answer but OK returns -3
            ' before the start is logged, and the mutex is still released by Finally.
            If installMode = UpdateUtil.InstallMode.Normal Or installMode = UpdateUtil.InstallMode.NormalWithNoMutexNoCheck Then
                If UpdateUtil.ShowMessage(ModuleName & "の処理を開始します。", MsgBoxStyle.OkCancel, ModuleName) <> MsgBoxResult.Ok Then
                    Return -3
                End If
            End If

            UpdateUtil.LogOut("処理を開始しました。")

            Dim msg As UpdateResult
            Dim upc As UpdateCheckLogic

            'リビジョンの修復
            Try
                UpdateUtil.LogOut("RepairRivision.exeを実施します。")
                ' The repair tool runs hidden with /q and is polled every 100 ms until it exits.
                ' Its exit code is never read. Any failure, such as the exe being missing, is only
                ' logged, so the update continues either way.
                Using p As New Process
                p.StartInfo.FileName = AppDomain.CurrentDomain.BaseDirectory & "RepairRivision.exe"
                p.StartInfo.Arguments = "/q"
                p.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                p.Start()
                Do
                    If p.HasExited Then
                        Exit Do
                    End If
                    System.Threading.Thread.Sleep(100)
                Loop
                End Using
                UpdateUtil.LogOut("RepairRivision.exeが完了しました。")
            Catch ex As Exception
                UpdateUtil.LogOut("RepairRivision.exeでエラーが発生しました。")
            End Try

            upc = New UpdateCheckLogic
            ' The returned UpdateResult supplies both the text shown to the user (msg) and the
            ' code this method returns (rCode).
            msg = upc.UpdateCheck(SubSysID, DatVer, ModuleID, ModuleName, DocPath, InstallVer, SQLFlg, installMode)

            '通常またはcmd経由でサイレント起動の場合は結果を表示
            If installMode = UpdateUtil.InstallMode.Normal Or installMode = UpdateUtil.InstallMode.NormalWithNoMutexNoCheck Then
                UpdateUtil.ShowMessage(msg.msg, MsgBoxStyle.OkOnly, ModuleName)
            Else
                '異常な場合はメッセージを表示する
                If msg.rCode <> 0 Then
                    UpdateUtil.ShowMessage(msg.msg, MsgBoxStyle.OkOnly, ModuleName)
                End If
            End If

            UpdateUtil.LogOut("処理を完了しました。")
            Return msg.rCode
        Catch ex As Exception
            ' Exceptions go on to Main, which turns them into exit code -2. The Finally block runs
            ' first and releases the mutex.
            Throw ex
        Finally
            If Not m Is Nothing Then
                m.ReleaseMutex()
            End If
        End Try
    End Function
End Class

#Region "Mainクラス"
Public Class Main
    <STAThread()>
    Public Shared Sub Main(ByVal args As String())
        Dim rCode As Integer = 0
        Dim installMode As UpdateUtil.InstallMode = UpdateUtil.InstallMode.Normal
        Try
            ' The mapping is as follows. No arguments, or an unrecognised first argument, gives
            ' Normal. "/qn" gives Silent. "/qn 1" gives SilentWithNoMutex, "/qn 2" gives
            ' SilentWithNoMutexNoCheck, and "/qn" with any other second value gives Silent. An
            ' empty first argument with "3" gives NormalWithNoMutexNoCheck, otherwise Normal.
            ' Three or more arguments stay Normal.
            Select Case args.Length
                Case 1
                    If args(0) = "/qn" Then
                        installMode = UpdateUtil.InstallMode.Silent
                    End If
                Case 2
                    If args(0) = "/qn" Then
                        Select Case args(1)
                            Case "1"
                                installMode = UpdateUtil.InstallMode.SilentWithNoMutex
                            Case "2"
                                installMode = UpdateUtil.InstallMode.SilentWithNoMutexNoCheck
                            Case Else
                                installMode = UpdateUtil.InstallMode.Silent
                        End Select
                    End If
                    If args(0) = "" Then
                        Select Case args(1)
                            Case "3"
                                installMode = UpdateUtil.InstallMode.NormalWithNoMutexNoCheck
                            Case Else
                                installMode = UpdateUtil.InstallMode.Normal
                        End Select
                    End If
            End Select

            Dim u As New ePAPUpdateSetup

            'メソッドの実行
            rCode = u.UpdateSetup(installMode)

        Catch ex As Exception
            ' The error dialog appears only in interactive modes. The full exception text is
            ' logged in every mode.
            If installMode = UpdateUtil.InstallMode.Normal Or installMode = UpdateUtil.InstallMode.NormalWithNoMutexNoCheck Then
                UpdateUtil.ShowMessage(ex.Message, MsgBoxStyle.OkOnly, "e-PAPシステム")
            End If
            UpdateUtil.LogOut("エラーが発生しました。" & vbCrLf & ex.ToString)
            rCode = -2
        Finally
            ' The exit code is set in Finally, so callers of the process receive -2 on an
            ' exception and otherwise UpdateSetup's result.
            Environment.ExitCode = rCode
        End Try
    End Sub
End Class
#End Region

''' <summary>
''' Each Start method starts its service only if it is not already Running, and each Stop method
''' stops it only if it is not already Stopped. Both then block in WaitForStatus with no timeout.
''' Any exception, such as an unknown service name or a denied operation, is caught and logged, so
''' callers never see a failure.
''' </summary>
Public Class ServiceUtil
    Public Sub New()
    End Sub

    ''' <summary>
    ''' バックアップ(発注者)サービス開始処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub BackupServiceProcessStart()

        Try
            Using sc As New ServiceController("BackupUtil Service")

            ' Status is read once here. If the service is already in a transitional state, such as
            ' StartPending, Start is still called.
            If sc.Status <> ServiceControllerStatus.Running Then
                sc.Start()
            End If

            sc.WaitForStatus(ServiceControllerStatus.Running)
            End Using

        Catch ex As Exception
            UpdateUtil.LogOut("バックアップサービスの開始は失敗しています。")
        End Try

    End Sub

    ''' <summary>
    ''' バックアップ(発注者)サービス停止処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub BackupServiceProcessStop()

        Try
            Using sc As New ServiceController("BackupUtil Service")

            If sc.Status <> ServiceControllerStatus.Stopped Then
                sc.Stop()
                ' A fixed 10-second pause follows the stop request before waiting for the Stopped
                ' state.
                System.Threading.Thread.Sleep(10000)
            End If

            Call sc.WaitForStatus(ServiceControllerStatus.Stopped)
            End Using

        Catch ex As Exception
            UpdateUtil.LogOut("バックアップサービスの停止は失敗しています。")
        End Try

    End Sub

    ''' <summary>
    ''' ゆりかご連携サービス開始処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub YurikagoServiceProcessStart()

        Try
            Using sc As New ServiceController("ePAPYurikagoService")

            If sc.Status <> ServiceControllerStatus.Running Then
                ' The same pattern applies as for the backup service: start only when not Running,
                ' then wait without a timeout.
                sc.Start()
            End If

            sc.WaitForStatus(ServiceControllerStatus.Running)
            End Using

        Catch ex As Exception
            UpdateUtil.LogOut("ゆりかご顧問先自動連携用サービスの開始は失敗しています。")
        End Try

    End Sub

    ''' <summary>
    ''' ゆりかご連携サービス停止処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub YurikagoServiceProcessStop()

        Try
            Using sc As New ServiceController("ePAPYurikagoService")

            If sc.Status <> ServiceControllerStatus.Stopped Then
                sc.Stop()
                ' The Yurikago service stop also pauses 10 seconds before waiting for Stopped.
                System.Threading.Thread.Sleep(10000)
            End If

            Call sc.WaitForStatus(ServiceControllerStatus.Stopped)
            End Using

        Catch ex As Exception
            UpdateUtil.LogOut("ゆりかご顧問先自動連携用サービスの停止は失敗しています。")
        End Try

    End Sub

    ''' <summary>
    ''' アップデートサービス開始処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub UpdateServiceProcessStart()

        Try
            Using sc As New ServiceController("ePAPUpdateService")

            If sc.Status <> ServiceControllerStatus.Running Then
                sc.Start()
            End If

            sc.WaitForStatus(ServiceControllerStatus.Running)
            End Using

        Catch ex As Exception
            UpdateUtil.LogOut("ePAPアップデートサービスの開始は失敗しています。")
        End Try

    End Sub

    ''' <summary>
    ''' アップデートサービス停止処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub UpdateServiceProcessStop()

        Try
            Using sc As New ServiceController("ePAPUpdateService")

            If sc.Status <> ServiceControllerStatus.Stopped Then
                ' Unlike the other two Stop methods, this one waits for Stopped immediately, with
                ' no fixed pause.
                sc.Stop()
            End If

            Call sc.WaitForStatus(ServiceControllerStatus.Stopped)
            End Using

        Catch ex As Exception
            UpdateUtil.LogOut("ePAPアップデートサービスの停止は失敗しています。")
        End Try

    End Sub
End Class
