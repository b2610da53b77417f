' Holds a lock for the current client and fiscal-year range while the form is open. On load it
' reads one shared dataset through a business-logic gateway and adapts the page tree to the
' refund-form type. It hands that dataset to every page, fills blank bank and base-period sales
' fields from client master rows, then shows the pages. On close it recalculates, lets the current
' page or a deduction check cancel, saves the dataset and releases the lock unless the close was
' cancelled. The IsExclusionError and IsLoadError flags, set during load, make closing skip
' calculation and saving.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005


<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.7.0")> _
Partial Public Class frmShzHonsokuInputHojin
    Inherits frmShzTreeInputBase

    ''' <summary>
    ''' Lock parameters filled once in ExclusionRegist and reused by ExclusionRelease, so both calls
    ''' carry the same GUID and client keys.
    ''' </summary>
    Private exParam As Framework.Data.ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Set only when lock registration reports a failed check; Closing then returns before
    ''' recalculating or saving.
    ''' </summary>
    Private IsExclusionError As Boolean = False
    ''' <summary>
    ''' Set by the load error handler so Closing does not save a half-built dataset.
    ''' </summary>
    Private IsLoadError As Boolean = False

    Private Sub frmShzHonsokuInputHojin_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The lock is taken before any data is read; an exception thrown here is handled by
            ' the catch at the end of this method.
            ExclusionRegist()

            If Me.IsExclusionError Then
                ' Closing still reaches its Finally with Cancel false, so a release is attempted;
                ' ExclusionRelease checks the lock before releasing it.
                CloseMe()
                Exit Sub
            End If

            'データ取得
            Dim bl As New ShzHonsokuInputHojinBusinessLogicGW
            ' This one dataset is shared by the form and all pages and is saved as a whole on
            ' close.
            Me.m_CommonDS = bl.GetData(Me.UserContext)

            If FormKbn.Equals("0") Then
                ' Assumes the Fhyo2 table already holds at least one row.
                Me.m_CommonDS.ShzFhyo2IppanData.T_ShzFhyo2Ippan(0).Fhyo2Kingaku1Kbn = True
                Me.m_CommonDS.ShzFhyo2IppanData.T_ShzFhyo2Ippan(0).Fhyo2Kingaku8Kbn = True
            End If


            'ガイド付きFIX処理
            Dim logicGw As New FwkFixGuideLogicGW
            Me.m_FixGuideData = logicGw.GetGuideData(Me.UserContext, Me.FormID)

            If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).KanpuYoshikiKbn = "1" Then
                ' The Meisai node is replaced before CreateInstance runs, so pages are built from
                ' the final tree.
                Me.treBase.Nodes.Item("Meisai").Remove()

                'ノードの追加(直接階層を設定)

                Me.NodeAdd("Kanpu", "消費税の還付申告に関する明細書", "", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Indeterminate, Nothing, False)
                ' Both child nodes name "Kanpu" as parent, so the parent node must be added first.
                Me.NodeAdd("KanpuOmote", "表面", "frmShzKanpuMeisai", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, "Kanpu", True)
                Me.NodeAdd("KanpuUra", "裏面", "frmShzKanpuMeisaiHojin", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, "Kanpu", True)
            End If

            'インスタンスの生成
            Me.CreateInstance()

            'ツリーの全展開
            Me.treBase.ExpandAll()

            For Each p As frmShzTreePageBase In Me.Pages
                ' Every page gets the same dataset instance, so an edit on any page lands in the
                ' data saved on close.
                p.InitializeBase(Me.UserContext, Me.m_CommonDS)
            Next

            Dim shinkokushoIppan As Shz.Data2005.ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow
            With Me.m_CommonDS.ShzShinkokushoIppanData
                ' Guarantees one declaration row; a new row starts with null fields, so every
                ' blank check below passes for it.
                If .T_ShzShinkokushoIppan.Count > 0 Then
                    shinkokushoIppan = .T_ShzShinkokushoIppan.Item(0)
                Else
                    shinkokushoIppan = .T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow
                    .T_ShzShinkokushoIppan.Rows.Add(shinkokushoIppan)
                End If
            End With

            ' Copies only when both bank name and account number are blank, and only from the
            ' first bank row; each field is copied on its own, so a null master value leaves that
            ' field null.
            If shinkokushoIppan.IsBankNameNull AndAlso shinkokushoIppan.IsKozaBangoNull Then
                With Me.m_CommonDS.ShzKomonsakiBankData
                    If .M_CmmKomonsakiBank.Count > 0 Then
                        Dim bank As Shz.Data2005.ShzKomonsakiBankData.M_CmmKomonsakiBankRow
                        bank = .M_CmmKomonsakiBank.Item(0)
                        If Not bank.IsBankNameNull Then
                            shinkokushoIppan.BankName = bank.BankName
                        End If
                        If Not bank.IsKozaCodeNull Then
                            shinkokushoIppan.KozaBango = bank.KozaCode
                        End If
                    End If
                End With
            End If

            ' Looks for the business-results row two periods earlier; with Kisu 10 the row with
            ' Kisu 8 matches. The loop never exits early, so a later matching row overwrites an
            ' earlier one.
            If shinkokushoIppan.IsKijunkikanKazeiuriageNull Then
                With Me.m_CommonDS.ShzKomonsakiEigyoSeisekiData
                    With Me.m_CommonDS.ShzKomonsakiInfoData
                        Dim info As Shz.Data2005.ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
                        ' Requires at least one client info row; otherwise the exception goes to
                        ' the load error handler.
                        info = .M_CmmKomonsakiInfo.Item(0)
                        Dim eigyoSeiseki As Shz.Data2005.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow
                        For i As Integer = 0 To Me.m_CommonDS.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Count - 1
                            eigyoSeiseki = Me.m_CommonDS.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Item(i)
                            If Not info.IsKisuNull AndAlso info.Kisu - 2 = eigyoSeiseki.Kisu Then
                                If Not eigyoSeiseki.IsKazeiUriageNull Then
                                    shinkokushoIppan.KijunkikanKazeiuriage = eigyoSeiseki.KazeiUriage
                                End If
                            ElseIf Not info.IsFromJigyoNendoNull AndAlso Not eigyoSeiseki.IsKishuHidukeNull Then
                                ' Both the start and end of the current fiscal year, each moved
                                ' back two years, must equal that row's period dates.
                                If info.FromJigyoNendo.AddYears(-2) = eigyoSeiseki.KishuHiduke AndAlso _
                                        Not info.IsToJigyoNendoNull AndAlso Not eigyoSeiseki.IsKimatsuHidukeNull Then
                                    If info.ToJigyoNendo.AddYears(-2) = eigyoSeiseki.KimatsuHiduke Then
                                        If Not eigyoSeiseki.IsKazeiUriageNull Then
                                            shinkokushoIppan.KijunkikanKazeiuriage = eigyoSeiseki.KazeiUriage
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    End With
                End With
            End If

            ' 引用後のデータを全ページに表示する（閉じる時の SetData は各ページの表示値を保持する）
            For Each p As frmShzTreePageBase In Me.Pages
                p.ShowData()
            Next

        Catch ex As Exception
            ' The form closes without saving the partly loaded data.
            IsLoadError = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            CloseMe()
        End Try
    End Sub

    Private Sub frmShzHonsokuInput_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' Skips calculation and saving after a lock or load failure, but Finally still runs.
            If Me.IsExclusionError OrElse IsLoadError Then
                Return
            End If

            '自動計算
            ExecAutoCalcAll()

            If TypeOf CurrentPage Is frmShzTreePageBase Then
                Dim page As frmShzTreePageBase = DirectCast(CurrentPage, frmShzTreePageBase)
                ' PageClose returning True keeps the form open.
                If Not Me.CurrentPage Is Nothing AndAlso page.PageClose Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            ' The deduction check is skipped when the current page is the Fuhyo2 or the general
            ' declaration page.
            If Not TypeOf CurrentPage Is frmShzFuhyo2 AndAlso Not TypeOf CurrentPage Is frmShzShinkokushoIppan Then
                '控除額再計算チェック
                If ShzUICommon.IsKojoCalcError(Me.UserContext, m_CommonDS, Me) Then
                    treeActiveControl("Shinkokusho")
                    ' The cast assumes that activating the "Shinkokusho" node makes the general
                    ' declaration page current.
                    DirectCast(CurrentPage, frmShzShinkokushoIppan).SetFocusOptZengakuKojo()
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            'データ設定
            Dim bl As New ShzHonsokuInputHojinBusinessLogicGW
            bl.SetData(Me.UserContext, Me.m_CommonDS)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' A failed save keeps the form open, so the data is not lost.
            e.Cancel = True
        Finally
            ' Finally runs on every exit from the Try, including the early Return. A cancelled
            ' close, an error included, keeps the lock while the form stays open.
            If Not e.Cancel Then
                Me.ExclusionRelease()
            End If
        End Try

    End Sub

    Private Sub ExclusionRegist()
        Dim exCtrl As New ExclusionController
        Dim infoData As New MessageInfoData
        Dim infoLogic As New FwkMessageInfoLogicGW
        ' A new GUID each time the form opens identifies this lock instance.
        Me.exParam.ExclusionGuid = System.Guid.NewGuid.ToString()
        Me.exParam.JimushoID = Me.UserContext.JimushoID
        Me.exParam.UserID = Me.UserContext.User.UserID
        Me.exParam.NaibuID = Me.UserContext.Komonsaki.NaibuID
        Me.exParam.FromNendo = Me.UserContext.Komonsaki.FromBasicJigyoNendo
        Me.exParam.ToNendo = Me.UserContext.Komonsaki.ToBasicJigyoNendo
        Me.exParam.SystemFromNendo = Me.UserContext.Komonsaki.FromJigyoNendo
        Me.exParam.SystemToNendo = Me.UserContext.Komonsaki.ToJigyoNendo
        Me.exParam.SubSystemID = Me.UserContext.SubSystemID
        Me.exParam.DetailesFuncID = "ShzF"

        Dim result As Framework.Data.ExclusionResultData
        Try
            ' Communication level is used to register; release later checks at LevelNotSet.
            result = exCtrl.ExclusionRegister(Me.UserContext, Me.exParam, Framework.Data.ExclusionResultData.ExclusionLevel.Communication, False)
        Catch ex As Exception
            Throw ex
        End Try

        ' A failed check shows the exclusion message and sets the flag that Load tests right after
        ' this call.
        If Not result.CheckResult Then
            UIUtil.ShowMessage(Me.UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            Me.IsExclusionError = True
            Exit Sub
        End If

    End Sub

    Private Sub ExclusionRelease()
        Try
            Dim exCtrl As New ExclusionController()
            ' Release is called only when this check reports a failed result; the Boolean it
            ' returns is not examined.
            Dim result As ExclusionResultData = exCtrl.ExclusionCheck(Me.UserContext, Me.exParam, ExclusionResultData.ExclusionLevel.LevelNotSet, False)
            If Not result.CheckResult Then
                Dim suc As Boolean = exCtrl.ExclusionRelease(Me.UserContext, Me.exParam, True)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
