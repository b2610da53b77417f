' Hosts a tree of tax input pages using the same load and close sequence as
' frmShz8PerHonsokuInput, but with the Hojin gateway and no FormKbn branches. Load takes the edit
' lock, fetches and recalculates m_CommonDS, adds the schedule, declaration and refund-statement
' nodes according to FuhyoYoshikiKbn, and makes sure a declaration row exists. Closing lets the
' current page cancel, checks the deduction calculation, recalculates from the UI, saves through
' SetData and then releases the lock.
Imports Jalnorex.Ixvorio.Shz.Library.Excel
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.UI
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' [ver1.7.0] 宣言Tree 親Form:消費税情報入力(本則課税)8% --法人用--
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.7.0")>
Partial Public Class frmShz8PerHonsokuInputHojin
    Inherits frmShzTreeInputBase

    ''' <summary>
    ''' Set by the Load handler's Catch so that Closing returns before saving a dataset that did not
    ''' finish loading.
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

    Private Sub frmShz8PerHonsokuInputHojin_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            '排他処理
            Me.RegistExclusion()
            '排他処理ができなかったら、閉じる
            If MyBase.IsRegistExclusionError Then
                ' Closing returns early on a lock error, and its Finally skips ReleaseExclusion,
                ' so a lock that was never taken is not released.
                MyBase.CloseMe()
                Return
            End If

            Dim gw As New Shz8PerHonsokuInputHojinBusinessLogicGW
            ' The dataset comes from the Hojin gateway and is saved back through the same gateway
            ' type in Closing.
            m_CommonDS = gw.GetData(UserContext)

            'データセット
            m_CommonDS.SetDataFromDS(New ShzHonsokuInputBusinessLogicGW().CalcIppanAll(Me.UserContext, m_CommonDS.GetAllDataSet()))

            'ノードの追加
            '付表様式区分に応じて付表のノードを追加する
            If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                ' There are no calculation-sheet nodes and no preset Kbn flags here; the schedule
                ' nodes depend only on FuhyoYoshikiKbn, and values other than "0" or "1" add none.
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

            NodeAdd("frmShzKanpuMeisai", "表面", _
                        "frmShzKanpuMeisai", Nothing, Nothing, _
                        Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                        CheckState.Checked, _
                        "Kanpu", True)

            ' The back side uses the Hojin refund-statement page under the same Kanpu parent.
            NodeAdd("frmShzKanpuMeisaiHojin", "裏面", _
                        "frmShzKanpuMeisaiHojin", Nothing, Nothing, _
                        Infragistics.Win.UltraWinTree.NodeStyle.Standard, _
                        CheckState.Checked, _
                        "Kanpu", True)

            Me.CreateInstance()
            treBase.ExpandAll()

            '一般用-付表1,2 のデータ作成.
            Dim shinkokushoIppan As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow
            ' A new row is created detached and is added only after its sales value is set; an
            ' existing row is reused, so both paths end with the row in the table.
            If m_CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan.Count = 0 Then
                shinkokushoIppan = m_CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan.NewT_Shz8perShinkokushoIppanRow()
            Else
                shinkokushoIppan = m_CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0)
            End If
            ' Only a null value is filled from GetKazeiUriage; a stored value, including 0, stays
            ' as it is.
            If shinkokushoIppan.IsKijunkikanKazeiuriageNull() Then
                shinkokushoIppan.NKijunkikanKazeiuriage = GetKazeiUriage()
            End If
            If shinkokushoIppan.RowState = System.Data.DataRowState.Detached Then
                m_CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan.Rows.Add(shinkokushoIppan)
            End If

        Catch ex As Exception
            isLoadError = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            MyBase.CloseMe()
            Return
        End Try
    End Sub

    Private Sub frmShz8PerHonsokuInputHojin_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If MyBase.IsRegistExclusionError Then
                Return
            End If
            ' After a failed load, Finally still runs and, with the lock obtained and e.Cancel
            ' False, releases the lock.
            If isLoadError Then
                Return
            End If

            ' A True result from PageClose cancels the close, and through Finally the lock is
            ' kept.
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
                ' Skipped when the current page is schedule 2, 2-(2) or the declaration. Otherwise
                ' an error moves to the declaration page, which the DirectCast then expects as
                ' CurrentPage, and cancels the close.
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
            Dim gw As Shz8PerHonsokuInputHojinBusinessLogicGW = New Shz8PerHonsokuInputHojinBusinessLogicGW()
            ' ExecAutoCalcAll runs first so that the saved dataset reflects the values currently
            ' on the pages.
            gw.SetData(UserContext, m_CommonDS)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            e.Cancel = True
        Finally
            ' The lock is released only when it was obtained and the close was not cancelled;
            ' an error cancels the close.
            If MyBase.IsRegistExclusionError = False And e.Cancel = False Then
                ReleaseExclusion()
            End If
        End Try
    End Sub

End Class
