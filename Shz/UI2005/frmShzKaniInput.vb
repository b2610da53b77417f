' Locks the client's records for this subsystem, fetches one shared dataset through a business
' gateway, hands it to every tree page, fills in empty bank and base-period sales fields on the
' first return row, and then shows all pages. On close it recalculates, lets the current page
' refuse to close, writes the same dataset back through the gateway and releases the lock.
' ExclusionRegist must run first because the exParam it fills is reused by ExclusionRelease. Two
' flags set during Load make Closing skip the recalculation and the save.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' 画面ベース
''' </summary>
''' 
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.7.0")> _
Public Class frmShzKaniInput
    Inherits frmShzTreeInputBase

    '排他情報
    Dim exParam As ExclusionResultData.ExclusionParameters

    ''' <summary>
    ''' Set when lock registration reports a conflict. Load then closes at once, and Closing skips
    ''' the save.
    ''' </summary>
    Dim IsExclusionError As Boolean = False

    ''' <summary>
    ''' Set when Load fails; Load then closes the form and Closing skips saving.
    ''' </summary>
    Dim IsLoadError As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "フォームイベント"


    ''' <summary>
    ''' Order matters here: lock, remove tree nodes, fetch data, give it to the pages, pre-fill,
    ''' then ShowData. Any exception along the way goes to the Catch, which sets IsLoadError.
    ''' </summary>
    Private Sub frmShzKaniInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '排他制御登録
            ExclusionRegist()

            ' Returning here means nothing is fetched for a client whose lock failed.
            If IsExclusionError Then
                CloseMe()
                Return
            End If
            '2016年4月1日施行対応↓↓↓↓↓↓↓↓↓
            If FormKbn.Equals("0") Then
                ' When FormKbn is "0", these five nodes are removed by key from treBase before the
                ' pages are initialised.
                treBase.Nodes("KazeiTorihikiJ").Remove()
                treBase.Nodes("KazeiTorihikiN").Remove()
                treBase.Nodes("KazeiTorihikiF").Remove()
                treBase.Nodes("KazeiUriage").Remove()
                treBase.Nodes("KazeiShire").Remove()
            End If
            '2016年4月1日施行対応↑↑↑↑↑↑↑↑↑


            '---<Override>-----------------------------------------------------begin

            CreateInstance()

            'ビジネスデリゲートを生成し、データを取得します。
            Dim bizGW As Shz.UI.ServiceGateway2005.ShzKaniInputBusinessLogicGW = New Shz.UI.ServiceGateway2005.ShzKaniInputBusinessLogicGW()
            ' This is the object Closing later passes to SetData.
            m_CommonDS = bizGW.GetData(UserContext)

            '2016年4月1日施行対応↓↓↓↓↓
            If FormKbn.Equals("0") Then
                ' Only the first T_ShzFhyo5Kani row is set. An empty table would throw here and
                ' end in the load-error path.
                m_CommonDS.ShzFhyo5KaniData.T_ShzFhyo5Kani(0).Fhyo5Kingaku1Kbn = True
            End If
            '2016年4月1日施行対応↑↑↑↑↑

            '選択された部門の名称とイベントのデリゲートを生成し、データを取得します。
            Dim fwkFixGuideLogicGW As New Framework.UI.ServiceGateway.FwkFixGuideLogicGW
            m_FixGuideData = fwkFixGuideLogicGW.GetGuideData(UserContext, FormID)

            ' Each page receives the user context and the shared dataset before the pre-fill below
            ' edits it.
            For Each bz As frmShzTreePageBase In Pages
                bz.InitializeBase(UserContext, m_CommonDS)
            Next

            '2015年改正対応　消費税申告書に（課税売上げに係る消費税額）項目追加
            '                入力箇所を追加。
            With m_CommonDS.ShzShinkokushoKaniData

                '消費税申告書
                Dim shzshinkokushoKaniRow As Shz.Data2005.ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow
                ' The return form uses only the first row. A blank one is created when the table
                ' is empty.
                If .T_ShzShinkokushoKani.Count > 0 Then
                    shzshinkokushoKaniRow = .T_ShzShinkokushoKani.Item(0)
                Else
                    ' The new row is added to the table so the pre-fill below is kept.
                    shzshinkokushoKaniRow = .T_ShzShinkokushoKani.NewT_ShzShinkokushoKaniRow
                    .T_ShzShinkokushoKani.Rows.Add(shzshinkokushoKaniRow)
                End If

                ' Bank fields are copied only when both BankName and KozaBango are empty, so a row
                ' where either was entered is left alone. Each field is copied on its own, so a
                ' bank row with a name but no KozaCode fills only BankName.
                If shzshinkokushoKaniRow.IsBankNameNull AndAlso shzshinkokushoKaniRow.IsKozaBangoNull Then
                    With m_CommonDS.ShzKomonsakiBankData   '更新項目
                        If .M_CmmKomonsakiBank.Count > 0 Then
                            Dim _M_CmmKomonsakiBankRow As Shz.Data2005.ShzKomonsakiBankData.M_CmmKomonsakiBankRow
                            _M_CmmKomonsakiBankRow = .M_CmmKomonsakiBank.Item(0)    '更新項目Row
                            If Not _M_CmmKomonsakiBankRow.IsBankNameNull Then
                                shzshinkokushoKaniRow.BankName = _M_CmmKomonsakiBankRow.BankName    '金融機関名
                            End If
                            If Not _M_CmmKomonsakiBankRow.IsKozaCodeNull Then
                                shzshinkokushoKaniRow.KozaBango = _M_CmmKomonsakiBankRow.KozaCode        '口座番号
                            End If
                        End If
                    End With
                End If

                ' KaniKingaku16 is filled only while it is empty. Every sales-history row is
                ' checked and each match overwrites the value, so the last matching row with a
                ' KazeiUriage wins.
                If shzshinkokushoKaniRow.IsKaniKingaku16Null Then
                    Dim shzEigyoSeisekiData As Shz.Data2005.ShzKomonsakiEigyoSeisekiData
                    shzEigyoSeisekiData = m_CommonDS.ShzKomonsakiEigyoSeisekiData '更新項目
                    Dim shzKomonsakiInfoData As Shz.Data2005.ShzKomonsakiInfoData   '税期間確認
                    shzKomonsakiInfoData = m_CommonDS.ShzKomonsakiInfoData
                    Dim M_CmmKomonsakiInfoRow As Shz.Data2005.ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
                    ' M_CmmKomonsakiInfo must hold at least one row, or Item(0) throws and the
                    ' load fails.
                    M_CmmKomonsakiInfoRow = shzKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0)
                    For i As Integer = 0 To shzEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Count - 1
                        Dim _CmmKomonsakiEigyoSeisekiRow As Shz.Data2005.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow
                        _CmmKomonsakiEigyoSeisekiRow = shzEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Item(i)    '更新項目Row
                        ' A row matches first by Kisu: with the client's Kisu at 12, the row with
                        ' Kisu 10 is taken. The date test in the ElseIf runs only when this check
                        ' fails, so a Kisu match with a null KazeiUriage sets nothing.
                        If Not M_CmmKomonsakiInfoRow.IsKisuNull AndAlso M_CmmKomonsakiInfoRow.Kisu - 2 = _CmmKomonsakiEigyoSeisekiRow.Kisu Then
                            '2年前（仕入控除税額の計算表。基準期間における課税売上高）
                            If Not _CmmKomonsakiEigyoSeisekiRow.IsKazeiUriageNull Then
                                shzshinkokushoKaniRow.KaniKingaku16 = _CmmKomonsakiEigyoSeisekiRow.KazeiUriage    '課税売上高
                            End If
                        ElseIf Not M_CmmKomonsakiInfoRow.IsFromJigyoNendoNull AndAlso Not _CmmKomonsakiEigyoSeisekiRow.IsKishuHidukeNull Then
                            '課税期間の開始の日が_CmmKomonsakiEigyoSeisekiRow.KishuHidukeの2年前？
                            If M_CmmKomonsakiInfoRow.FromJigyoNendo.AddYears(-2) = _CmmKomonsakiEigyoSeisekiRow.KishuHiduke Then
                                If Not M_CmmKomonsakiInfoRow.IsToJigyoNendoNull AndAlso Not _CmmKomonsakiEigyoSeisekiRow.IsKimatsuHidukeNull Then
                                    '課税期間の終了の日が_CmmKomonsakiEigyoSeisekiRow.KimatsuHidukeの2年前？
                                    If M_CmmKomonsakiInfoRow.ToJigyoNendo.AddYears(-2) = _CmmKomonsakiEigyoSeisekiRow.KimatsuHiduke Then
                                        '課税期間の開始の日～終了の日が一致なので課税売上高としセット
                                        If Not _CmmKomonsakiEigyoSeisekiRow.IsKazeiUriageNull Then
                                            shzshinkokushoKaniRow.KaniKingaku16 = _CmmKomonsakiEigyoSeisekiRow.KazeiUriage    '課税売上高
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next i
                End If
            End With
            '2015年改正対応　消費税申告書に（課税売上げに係る消費税額）項目追加

            '---</Override>----------------------------------------------------end

            ' 引用後のデータを全ページに表示する（閉じる時の SetData は各ページの表示値を保持する）
            For Each Page As frmShzTreePageBase In Pages
                Page.ShowData()
            Next

        Catch ex As Exception
            ' After a load error the form closes without saving what was loaded before the failure.
            IsLoadError = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every close, including the one CloseMe triggers after a failed load or lock.
    ''' </summary>
    Private Sub frmShzKaniInput_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' This Return still passes through Finally, and e.Cancel is False there, so
            ' ExclusionRelease is called even after a lock conflict or load error.
            If IsExclusionError OrElse IsLoadError Then
                Return
            End If
            '---<Override>-----------------------------------------------------begin
            ExecAutoCalcAll()
            'ページがPageCloseをオーバーライドしている場合
            If TypeOf CurrentPage Is frmShzTreePageBase Then
                ' Returning True from PageClose keeps the form open, and the Finally block then
                ' keeps the lock.
                If DirectCast(CurrentPage, frmShzTreePageBase).PageClose() Then
                    e.Cancel = True
                    Return
                End If
            End If

            'ビジネスデリゲートを生成し、データを設定します。
            Dim bizGW As Shz.UI.ServiceGateway2005.ShzKaniInputBusinessLogicGW = New Shz.UI.ServiceGateway2005.ShzKaniInputBusinessLogicGW()
            ' Runs only after the recalculation and the page check, so a refused close saves
            ' nothing.
            bizGW.SetData(UserContext, m_CommonDS)
            '---</Override>----------------------------------------------------end

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' A failed save cancels the close. The form stays open with its lock held, and closing
            ' again retries the whole sequence.
            e.Cancel = True
        Finally
            ' Runs on every exit path of Closing except a cancelled close, an error included.
            If Not e.Cancel Then
                ExclusionRelease()
            End If
        End Try
    End Sub

#End Region

#Region "フォームコントロールイベント"

    ''' <summary>
    ''' Close raises Closing, so F12 goes through the same recalculate, save and release path.
    ''' </summary>
    Private Sub frmShzKaniInput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmShzkaniInput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Errors raised while closing all forms are shown here and not passed on.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "排他制御登録/解除処理"
    ''' <summary>
    ''' Fills exParam from the user context and registers the lock at the organ, subsystem and
    ''' commission levels combined with Or. A conflict shows a message and sets IsExclusionError
    ''' instead of throwing. Exceptions reach the Catch in Load.
    ''' </summary>
    Private Sub ExclusionRegist()
        Try
            Dim exGW As New ExclusionController
            Dim messageData As New MessageInfoData
            Dim msgLogicGW As New Framework.UI.ServiceGateway.FwkMessageInfoLogicGW

            ' A new GUID is made for each form instance, and ExclusionRelease later sends this
            ' same exParam.
            exParam.ExclusionGuid = System.Guid.NewGuid.ToString()
            exParam.JimushoID = UserContext.JimushoID
            exParam.UserID = UserContext.User.UserID
            exParam.NaibuID = UserContext.Komonsaki.NaibuID
            exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
            exParam.SubSystemID = UserContext.SubSystemID
            exParam.DetailesFuncID = "ShzF"

            Dim resultData As ExclusionResultData

            Try
                resultData = exGW.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.Organ Or ExclusionResultData.ExclusionLevel.SubSystem Or ExclusionResultData.ExclusionLevel.Commission, False)
            Catch ex As Exception
                Throw ex
            End Try

            ' A False CheckResult means another holder has the client locked.
            If Not resultData.CheckResult Then
                'メッセージ制御メソッドを呼び出して、画面に制御する。
                UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")

                IsExclusionError = True
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Checks the lock with level None and releases only when CheckResult is False. Because it runs
    ''' inside Closing's Finally, its exceptions leave the handler without Closing's error message.
    ''' </summary>
    Private Sub ExclusionRelease()
        Dim exGW As New ExclusionController
        Try
            Dim result As Boolean
            Dim resultData As ExclusionResultData

            '排他チェック
            resultData = exGW.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)

            'データが存在している場合、排他データを消去する
            If Not resultData.CheckResult Then
                result = exGW.ExclusionRelease(UserContext, exParam, True)
            End If


        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region
End Class
