' Hosts a tree of tax input pages. On load it takes the edit lock, fetches the shared dataset
' m_CommonDS through the gateway, recalculates it, builds the page nodes and makes sure a
' declaration row exists. The set of nodes depends on FormKbn and on FuhyoYoshikiKbn in the first
' T_ShzBase row. On closing it lets the current page veto, checks the deduction calculation,
' recalculates from the UI, saves through the gateway and releases the lock. isLoadError carries a
' failed load into Closing so that nothing is saved, and the lock is taken before any data is
' read.
Imports Jalnorex.Ixvorio.Shz.Library.Excel
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.UI
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("11.1.0")>
Partial Public Class frmShz8PerHonsokuInput
    Inherits frmShzTreeInputBase

    ''' <summary>
    ''' Set only by the Load handler's Catch; Closing then skips the page check and the save, so a
    ''' partly loaded dataset is never passed to SetData.
    ''' </summary>
    Private isLoadError As Boolean = False
    ''' <summary>
    '''  コードビハインドのコンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub
    ''' <summary>
    ''' ロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShz8PerHonsokuInput_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' Any exception during loading, whether from the gateways, the node setup or the row
        ' preparation, is caught below and closes the form.
        Try
            '排他処理
            Me.RegistExclusion()
            '排他処理ができなかったら、閉じる
            If MyBase.IsRegistExclusionError Then
                ' Without the lock the form closes before any data is fetched; Closing then
                ' returns early and, because the lock flag is set, does not release a lock it
                ' never held.
                MyBase.CloseMe()
                Return
            End If

            Dim gw As New Shz8PerHonsokuInputBusinessLogicGW()
            ' m_CommonDS is replaced wholesale here and is the dataset used by the recalculation,
            ' the row preparation below and the save in Closing.
            m_CommonDS = gw.GetData(UserContext)

            ' With FormKbn "0", these override flags are set to True on row 0 of each table before
            ' CalcIppanAll runs over all the data sets and SetDataFromDS merges the result back;
            ' any other FormKbn leaves the flags as loaded.
            If FormKbn.Equals("0") Then
                m_CommonDS.Shz8perFhyo1Ippan.T_Shz8perFhyo1Ippan(0).Fhyo1Kingaku1BKbn = True
                m_CommonDS.Shz8perFhyo1Ippan.T_Shz8perFhyo1Ippan(0).Fhyo1Kingaku1CKbn = True
                m_CommonDS.Shz8perFhyo2Ippan.T_Shz8perFhyo2Ippan(0).Fhyo2Kingaku1Kbn = True
                m_CommonDS.Shz8perFhyo2Ippan.T_Shz8perFhyo2Ippan(0).Fhyo2Kingaku8Kbn = True
                m_CommonDS.Shz8perFhyo22Ippan.T_Shz8perFhyo2_2Ippan(0).Fhyo2_2Kingaku1BKbn = True
                m_CommonDS.Shz8perFhyo22Ippan.T_Shz8perFhyo2_2Ippan(0).Fhyo2_2Kingaku1CKbn = True
                m_CommonDS.Shz8perFhyo22Ippan.T_Shz8perFhyo2_2Ippan(0).Fhyo2_2Kingaku8BKbn = True
                m_CommonDS.Shz8perFhyo22Ippan.T_Shz8perFhyo2_2Ippan(0).Fhyo2_2Kingaku8CKbn = True
                ' The declaration flag additionally depends on the schedule style, so style "1"
                ' leaves IppanKingaku1Kbn as loaded.
                If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                    m_CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0).IppanKingaku1Kbn = True
                End If
            End If

            'データセット
            m_CommonDS.SetDataFromDS(New ShzHonsokuInputBusinessLogicGW().CalcIppanAll(Me.UserContext, m_CommonDS.GetAllDataSet()))


            ' With FormKbn "1", five calculation-sheet pages are added ahead of the schedules,
            ' taken from the V272 set for style "0" or the 8Per set for style "1"; any other style
            ' adds none of them.
            If FormKbn.Equals("1") Then
                If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                    NodeAdd("frmShzV272KazeiKeisanJigyo", "[事業]課税取引金額計算表", _
                       "frmShzV272KazeiKeisanJigyo", Nothing, Nothing, _
                       Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                       CheckState.Checked, _
                       Nothing, False)
                    NodeAdd("frmShzV272KazeiKeisanNogyo", "[農業]課税取引金額計算表", _
                                       "frmShzV272KazeiKeisanNogyo", Nothing, Nothing, _
                                       Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                                       CheckState.Checked, _
                                       Nothing, False)
                    NodeAdd("frmShzV272KazeiKeisanFudosan", "[不動産]課税取引金額計算表", _
                                       "frmShzV272KazeiKeisanFudosan", Nothing, Nothing, _
                                       Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                                       CheckState.Checked, _
                                       Nothing, False)
                    NodeAdd("frmShzV272KazeiUriage", "課税売上高計算表", _
                                       "frmShzV272KazeiUriage", Nothing, Nothing, _
                                       Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                                       CheckState.Checked, _
                                       Nothing, False)
                    NodeAdd("frmShzV272KazeiShiire", "課税仕入高計算表", _
                                       "frmShzV272KazeiShiire", Nothing, Nothing, _
                                       Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                                       CheckState.Checked, _
                                       Nothing, False)
                ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                    NodeAdd("frmShz8PerKazeiKeisanJigyo", "[事業]課税取引金額計算表", _
                       "frmShz8PerKazeiKeisanJigyo", Nothing, Nothing, _
                       Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                       CheckState.Checked, _
                       Nothing, False)
                    NodeAdd("frmShz8PerKazeiKeisanNogyo", "[農業]課税取引金額計算表", _
                                       "frmShz8PerKazeiKeisanNogyo", Nothing, Nothing, _
                                       Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                                       CheckState.Checked, _
                                       Nothing, False)
                    NodeAdd("frmShz8PerKazeiKeisanFudosan", "[不動産]課税取引金額計算表", _
                                       "frmShz8PerKazeiKeisanFudosan", Nothing, Nothing, _
                                       Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                                       CheckState.Checked, _
                                       Nothing, False)
                    NodeAdd("frmShz8PerKazeiUriage", "課税売上高計算表", _
                                       "frmShz8PerKazeiUriage", Nothing, Nothing, _
                                       Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                                       CheckState.Checked, _
                                       Nothing, False)
                    NodeAdd("frmShz8PerKazeiShiire", "課税仕入高計算表", _
                                       "frmShz8PerKazeiShiire", Nothing, Nothing, _
                                       Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                                       CheckState.Checked, _
                                       Nothing, False)
                End If
            End If

            '付表様式区分に応じて付表のノードを追加する
            If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                ' Style "0" shows schedule 2 alone, and style "1" shows 2-(2) followed by 1, in
                ' that tree order; any other value adds no schedule page.
                NodeAdd("frmShz8PerFuhyo2", "付表２", _
                        "frmShz8PerFuhyo2", Nothing, Nothing, _
                        Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                        CheckState.Checked, _
                        Nothing, False)
            ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                NodeAdd("frmShz8PerFuhyo22", "付表２－(２)", _
                        "frmShz8PerFuhyo22", Nothing, Nothing, _
                        Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                        CheckState.Checked, _
                        Nothing, False)

                NodeAdd("frmShz8PerFuhyo1", "付表１", _
                        "frmShz8PerFuhyo1", Nothing, Nothing, _
                        Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                        CheckState.Checked, _
                        Nothing, False)
            End If

            ' The declaration page is added unconditionally, after whatever schedules were added.
            NodeAdd("frmShz8PerShinkokushoIppan", "消費税申告書（一般用）", _
                        "frmShz8PerShinkokushoIppan", Nothing, Nothing, _
                        Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                        CheckState.Checked, _
                        Nothing, False)


            '消費税の還付申告に関する明細書ノード
            NodeAdd("Kanpu", "消費税の還付申告に関する明細書", _
                        String.Empty, _
                        Nothing, Nothing, _
                        Infragistics.Win.UltraWinTree.NodeStyle.Default, _
                        CheckState.Indeterminate, _
                        Nothing, False)

            ' The refund-statement parent above has an empty form name and Indeterminate state,
            ' and it is added before the two pages that name "Kanpu" as their parent.
            NodeAdd("frmShzKanpuMeisai", "表面", _
                        "frmShzKanpuMeisai", Nothing, Nothing, _
                        Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                        CheckState.Checked, _
                        "Kanpu", True)

            NodeAdd("frmShzKanpuMeisaiKojin", "裏面", _
                        "frmShzKanpuMeisaiKojin", Nothing, Nothing, _
                        Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                        CheckState.Checked, _
                        "Kanpu", True)


            ' Runs after the last NodeAdd; ExpandAll then opens every node so the pages under
            ' Kanpu are visible.
            Me.CreateInstance()
            treBase.ExpandAll()

            '一般用-付表1,2 のデータ作成.
            Dim shinkokushoIppan As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow
            ' Ensures a declaration row exists; an empty table gets a new row added at once, so
            ' later code can rely on row 0.
            If m_CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan.Count = 0 Then
                shinkokushoIppan = m_CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan.NewT_Shz8perShinkokushoIppanRow()
                m_CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan.Rows.Add(shinkokushoIppan)
            Else
                shinkokushoIppan = m_CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0)
            End If
            ' The base-period taxable sales is filled from GetKazeiUriage only when null, so a
            ' stored value, including 0, is kept.
            If shinkokushoIppan.IsKijunkikanKazeiuriageNull() Then
                shinkokushoIppan.NKijunkikanKazeiuriage = GetKazeiUriage()
            End If

        Catch ex As Exception
            isLoadError = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            MyBase.CloseMe()
            Return
        End Try

    End Sub
    ''' <summary>
    ''' 画面を閉じる直前の処理
    ''' 入力されたデータをDBへ登録する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShz8PerHonsokuInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try

            ' Return inside Try still runs Finally, but the lock check there prevents a release
            ' when the lock was never obtained.
            If MyBase.IsRegistExclusionError Then
                Return
            End If
            ' After a failed load nothing is checked or saved; e.Cancel stays False, so Finally
            ' still releases the lock obtained before the error.
            If isLoadError Then
                Return
            End If


            ' A page whose PageClose returns True keeps the form open, and Finally then sees
            ' e.Cancel True and keeps the lock.
            If TypeOf Me.CurrentPage Is frmShzTreePageBase Then
                If (DirectCast(Me.CurrentPage, frmShzTreePageBase).PageClose() = True) Then
                    e.Cancel = True
                    Return
                End If
            End If

            '一般用計算項目の内控除対象消費税額計算
            '↑ でエラーがあった場合、申告書一般用の控除にフォーカスを移す
            If Not TypeOf Me.CurrentPage Is frmShz8PerFuhyo2 AndAlso _
               Not TypeOf Me.CurrentPage Is frmShz8PerFuhyo22 AndAlso _
               Not TypeOf Me.CurrentPage Is frmShz8PerShinkokushoIppan Then
                ' The check is skipped when the current page is schedule 2, 2-(2) or the
                ' declaration. On an error it switches to the declaration page, which the
                ' DirectCast then expects as CurrentPage, calls SetFocusZengakuKojo and cancels
                ' the close.
                If Is8PerKojoCalcError(m_CommonDS) Then
                    treeActiveControl("frmShz8PerShinkokushoIppan")
                    DirectCast(Me.CurrentPage, frmShz8PerShinkokushoIppan).SetFocusZengakuKojo()
                    e.Cancel = True
                    Return
                End If
            End If


            'UIを元にデータをセットする
            '前ページで入力されたデータがUI上消去されている場合、UIのデータでDS更新
            ExecAutoCalcAll()

            'データを登録する
            Dim gw As Shz8PerHonsokuInputBusinessLogicGW = New Shz8PerHonsokuInputBusinessLogicGW()
            ' Saving is the last step; an exception from it or from any step above goes to the
            ' Catch.
            gw.SetData(UserContext, m_CommonDS)

        Catch ex As Exception
            ' After an error the close is cancelled, so the form stays open with the unsaved
            ' data and keeps the lock.
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            e.Cancel = True
        Finally
            ' Because And is used, both conditions are evaluated. A cancellation by PageClose or
            ' by the deduction check also keeps the lock, since their Return passes through here.
            If MyBase.IsRegistExclusionError = False And e.Cancel = False Then
                ReleaseExclusion()
            End If
        End Try

    End Sub


End Class
