' Implements the tax return entry window, which is a tree of input pages. On load it locks the
' client's data, removes or adds tree nodes depending on flags, fetches one shared dataset and
' hands it to every page. It fills blank bank and base-period sales fields from client master
' data, then has each page display the result. On close it lets the current page veto closing,
' checks the deduction calculation, recalculates and saves the dataset. The lock is released
' whenever the close is not cancelled.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Framework.Data

<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.7.0")> Public Class frmShzHonsokuInput
    Inherits frmShzTreeInputBase

#Region "排他制御用変数"
    ''' <summary>
    ''' Filled once in ExclusionRegist and read again in ExclusionRelease, so the check and the
    ''' release use the same GUID and client keys that were registered at load.
    ''' </summary>
    Private exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Set when the lock could not be taken; Load then closes the form, and Closing skips the page
    ''' close, the checks and the save.
    ''' </summary>
    Private IsExclusionError As Boolean = False
    ''' <summary>
    ''' Set when Load throws; Closing then exits before saving, so a half-loaded dataset is never
    ''' written back.
    ''' </summary>
    Private IsLoadError As Boolean = False
#End Region

#Region "フォームロード時に、データ取得"

    Private Sub frmShzHonsokuInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            If Me.DesignMode Then Return

            '事業所用入力画面に入り込む時は、排他を行う
            ExclusionRegist()
            ' CloseMe here raises Closing, which exits early on this flag; its Finally block still
            ' calls ExclusionRelease because the close is not cancelled.
            If IsExclusionError Then
                '排他エラー時は画面を閉じる
                Me.CloseMe()
                Exit Sub
            End If

            ' When FormKbn is "0", the five tree nodes are removed before CreateInstance and page
            ' initialization run.
            If FormKbn.Equals("0") Then
                treBase.Nodes("KazeiTorihikiJ").Remove() '課税取引金額表[事業]
                treBase.Nodes("KazeiTorihikiN").Remove() '課税取引金額表[農］
                treBase.Nodes("KazeiTorihikiF").Remove() '課税取引金額表[不］
                treBase.Nodes("KazeiUriage").Remove() '課税売上高表
                treBase.Nodes("KazeiShire").Remove() '課税仕入高表
            End If

            'データー取得
            Dim logic As New ShzHonsokuInputBusinessLogicGW
            m_CommonDS = logic.GetData(UserContext)
            'デフォルトマル
            If FormKbn.Equals("0") Then
                ' These flags are set after GetData because that call replaces m_CommonDS, which
                ' would discard any earlier assignment. Row 0 must exist, otherwise the Catch
                ' block ends the load.
                m_CommonDS.ShzFhyo2IppanData.T_ShzFhyo2Ippan(0).Fhyo2Kingaku1Kbn = True
                m_CommonDS.ShzFhyo2IppanData.T_ShzFhyo2Ippan(0).Fhyo2Kingaku8Kbn = True
            End If

            'データ取得
            Dim getPD As New FwkFixGuideLogicGW
            m_FixGuideData = getPD.GetGuideData(UserContext, FormID)


            '個人事業者用ﾌﾗｸﾞが1の場合

            If m_CommonDS.ShzBaseData.T_ShzBase(0).KanpuYoshikiKbn = "1" Then
                '仕入控除税額に関する明細書(個人事業者用)を削除
                treBase.Nodes("ShireKojoMeisai").Remove()
                '消費税の還付申告に関する明細書を追加
                NodeAdd("Kanpu", "消費税の還付申告に関する明細書", "", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Indeterminate, Nothing, False)
                ' Both child nodes name "Kanpu" as their parent key, so the parent node has to be
                ' added first.
                NodeAdd("KanpuOmote", "表面", "frmShzKanpuMeisai", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, "Kanpu", True)
                NodeAdd("KanpuUra", "裏面", "frmShzKanpuMeisaiKojin", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, "Kanpu", True)
            End If


            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'データ設定処理
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'インスタンス生成
            CreateInstance()

            ' The Kanpu nodes added above are part of the tree at this point, so they are expanded
            ' as well.
            treBase.ExpandAll()

            'ページの初期化
            For Each Page As frmShzTreePageBase In Pages
                Page.InitializeBase(UserContext, m_CommonDS)
            Next

            '付表２　消費税申告書(一般用）が届け出ていなければ該当者空白チェック時において
            '金融機関+口座番号が入力されていなければ、 該当者空白チェック前のマスタの値を引用する

            Dim ShinkokushoIppanData As ShzShinkokushoIppanData = m_CommonDS.ShzShinkokushoIppanData

            Dim row As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow

            ' When no return row exists, a blank row is added to the table so the quoting below
            ' always has a row to fill and later saves with the dataset.
            If ShinkokushoIppanData.T_ShzShinkokushoIppan.Count > 0 Then

                row = ShinkokushoIppanData.T_ShzShinkokushoIppan(0)

            Else

                row = ShinkokushoIppanData.T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow
                ShinkokushoIppanData.T_ShzShinkokushoIppan.Rows.Add(row)

            End If

            '金融機関+口座番号が入力されていなければ、顧問先の値を引用する
            If row.IsBankNameNull AndAlso row.IsKozaBangoNull Then

                ' Quoting happens only when both the bank name and the account number are empty,
                ' so a partly entered account is never overwritten.
                Dim ShzKomonsakiBankData As ShzKomonsakiBankData = m_CommonDS.ShzKomonsakiBankData

                If ShzKomonsakiBankData.M_CmmKomonsakiBank.Count > 0 Then

                    Dim BankRow As ShzKomonsakiBankData.M_CmmKomonsakiBankRow
                    ' Only the first bank master row is used. Each field is copied independently,
                    ' so a null master value leaves that field empty.
                    BankRow = ShzKomonsakiBankData.M_CmmKomonsakiBank(0)

                    If Not BankRow.IsBankNameNull Then

                        row.BankName = BankRow.BankName

                    End If

                    If Not BankRow.IsKozaCodeNull Then

                        row.KozaBango = BankRow.KozaCode

                    End If

                End If

            End If

            '基準期間の課税売上高データーが作成されていなければ、顧問先の値を引用する
            If row.IsKijunkikanKazeiuriageNull Then

                Dim ShzKomonsakiEigyoSeisekiData As ShzKomonsakiEigyoSeisekiData = m_CommonDS.ShzKomonsakiEigyoSeisekiData
                Dim ShzKomonsakiInfoData As ShzKomonsakiInfoData = m_CommonDS.ShzKomonsakiInfoData

                Dim KomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
                ' Row 0 of the client info table is read without a count check, so an empty table
                ' throws into the Catch block.
                KomonsakiInfoRow = ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

                ' Every business-result row is scanned, and a later matching row overwrites the
                ' value set by an earlier one.
                For i As Integer = 0 To ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Count - 1
                    Dim EigyoSeisekiRow As ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow
                    EigyoSeisekiRow = ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki(i)

                    ' Matching by period number comes first. For example, if the client info is
                    ' period 5, the row with period 3 is used. When the numbers match but sales
                    ' are null, the row is skipped and the date comparison is not tried for it.
                    If Not KomonsakiInfoRow.IsKisuNull AndAlso _
                       KomonsakiInfoRow.Kisu - 2 = EigyoSeisekiRow.Kisu Then
                        'もし帳票入力期間が10期であるなら、
                        '（１）まず、帳票入力期間の「８」と同じ期数の営業成績データをデータベースから検索する。
                        '課税売上高が存在すれば、帳票入力の課税売上高を上書きする。 
                        If Not EigyoSeisekiRow.IsKazeiUriageNull Then
                            row.KijunkikanKazeiuriage = EigyoSeisekiRow.KazeiUriage
                        End If

                    ElseIf Not KomonsakiInfoRow.IsFromJigyoNendoNull AndAlso _
                           Not EigyoSeisekiRow.IsKishuHidukeNull AndAlso _
                           KomonsakiInfoRow.FromJigyoNendo.AddYears(-2) = EigyoSeisekiRow.KishuHiduke AndAlso _
                           Not KomonsakiInfoRow.IsToJigyoNendoNull AndAlso _
                           Not EigyoSeisekiRow.IsKimatsuHidukeNull AndAlso _
                           KomonsakiInfoRow.ToJigyoNendo.AddYears(-2) = EigyoSeisekiRow.KimatsuHiduke AndAlso _
                           Not EigyoSeisekiRow.IsKazeiUriageNull Then

                        ' This is the fallback when the period number does not match or is null.
                        ' The row must cover the same start and end dates, each shifted back two
                        ' years, and its sales must be present.
                        row.KijunkikanKazeiuriage = EigyoSeisekiRow.KazeiUriage

                    End If

                Next

            End If

            ' 引用後のデータを全ページに表示する（閉じる時の SetData は各ページの表示値を保持する）
            For Each Page As frmShzTreePageBase In Pages
                Page.ShowData()
            Next

        Catch ex As Exception

            ' After a load error the form closes without saving, and any lock taken above is
            ' released then.
            IsLoadError = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()

        End Try

    End Sub

#End Region

#Region "フォームクローズ"

    '終了時、操作のあるページがあればそのページのクローズイベントを実行
    Private Sub frmShzHonsokuInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Try

            If IsExclusionError OrElse IsLoadError Then
                Exit Sub
            End If

            If TypeOf CurrentPage Is frmShzTreePageBase Then
                ' A True result from the current page's PageClose keeps the form open, so the page
                ' can hold the user on unsaved or invalid input.
                If DirectCast(CurrentPage, frmShzTreePageBase).PageClose Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            ' The deduction check is skipped when the user is already on the appendix 2 page or
            ' the general return page.
            If (Not TypeOf CurrentPage Is frmShzFuhyo2) AndAlso _
               (Not TypeOf CurrentPage Is frmShzShinkokushoIppan) AndAlso _
               ShzUICommon.IsKojoCalcError(UserContext, m_CommonDS, Me) Then

                '控除の計算でエラーが発生した時は、消費税申告書(一般用）に戻る

                treeActiveControl("ShinkokushoIppan")  '消費税申告書(一般用）に飛んだ上で

                ' This cast relies on treeActiveControl having made the general return page the
                ' CurrentPage.
                DirectCast(CurrentPage, frmShzShinkokushoIppan).SetFocusOptZengakuKojo() '全額控除にフォーカスを当てる

                e.Cancel = True

                Exit Sub

            End If

            'すべての自動計算項目を再計算
            ExecAutoCalcAll()

            ' Recalculation runs first so the saved dataset holds current automatic values.
            ' SetData then writes the whole dataset that every page was initialized with.
            Dim logic As New ShzHonsokuInputBusinessLogicGW
            logic.SetData(UserContext, m_CommonDS)


        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Cancelling keeps the form open and, through the Finally block, keeps the lock in
            ' place so the user can retry.
            e.Cancel = True

        Finally

            ' This runs on every path out of the Try, including the early Exit Sub lines and
            ' errors, so the lock taken at load is handled each time the form actually closes.
            If Not e.Cancel Then
                ExclusionRelease()
            End If

        End Try

    End Sub

#End Region


#Region "排他制御処理"

    ''' <summary>
    ''' Fills exParam with a new GUID and the user and client keys, then requests the lock. A failed
    ''' result shows a message and sets IsExclusionError. Exceptions propagate to the Catch block in
    ''' Load, which marks a load error.
    ''' </summary>
    Private Sub ExclusionRegist()

        Try

            Dim ExclusionController As New ExclusionController

            Dim msgInfoData As New MessageInfoData
            Dim fwkMsg As New FwkMessageInfoLogicGW

            exParam.ExclusionGuid = Guid.NewGuid().ToString()
            exParam.JimushoID = UserContext.JimushoID
            exParam.UserID = UserContext.User.UserID
            exParam.NaibuID = UserContext.Komonsaki.NaibuID
            exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
            exParam.SubSystemID = UserContext.SubSystemID
            exParam.DetailesFuncID = "ShzF"

            Dim result As ExclusionResultData
            Try

                result = ExclusionController.ExclusionRegister( _
                           UserContext, _
                           exParam, _
                           ExclusionResultData.ExclusionLevel.TypeATouroku, _
                           False)

            Catch ex As Exception
                Throw ex
            End Try

            ' A False CheckResult means registration was refused. The message key is passed with
            ' all other arguments empty.
            If Not result.CheckResult Then
                UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
                IsExclusionError = True
            End If

        Catch ex As Exception

            Throw ex

        End Try

    End Sub

    ''' <summary>
    ''' Checks the lock state using the exParam saved at registration. ExclusionRelease is called
    ''' only when that check returns a False CheckResult, and its Boolean result is not used.
    ''' </summary>
    Private Sub ExclusionRelease()

        Dim ExclusionController As New ExclusionController

        '排他状態チェック
        Dim checkResult As ExclusionResultData = ExclusionController.ExclusionCheck( _
                                                 UserContext, _
                                                 exParam, _
                                                 ExclusionResultData.ExclusionLevel.Tm_SubFix, _
                                                 False)

        If Not checkResult.CheckResult Then
            Dim result As Boolean
            '排他解除
            result = ExclusionController.ExclusionRelease( _
                       UserContext, _
                       exParam, _
                       True)

        End If

    End Sub

#End Region

End Class
