' Follows the same lock, load, recalculate, build-tree and save cycle as frmShzV272HonsokuInput,
' but through ShzV272HonsokuInputHojinBusinessLogicGW. With no FormKbn branch, Load presets no Kbn
' flags and adds no calculation-sheet nodes, and the Kanpu back-side node is
' frmShzKanpuMeisaiHojin. FormClosing lets the current page and IsV272HonsokuCloseCheck veto the
' close, forces recalculation, saves m_CommonDS and releases the lock in its Finally block.
' m_IsLoadError carries a load failure into FormClosing.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinTree

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("11.1.1")> _
Public Class frmShzV272HonsokuInputHojin
  ''' <summary>
  ''' Set only by Load's Catch. FormClosing then exits before any check or save, and its Finally
  ''' block still releases the lock.
  ''' </summary>
  Dim m_IsLoadError As Boolean = False

  ''' <summary>
  ''' 消費税情報入力（本則課税 法人用）画面　ロード事象
  ''' </summary>
  ''' <param name="sender">
  ''' </param>
  ''' <param name="e">
  ''' </param>
  ''' <remarks>
  ''' </remarks>
  Private Sub frmShzV272HonsokuInputHojin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      'レコードロック
      Me.RegistExclusion()

      ' Without the lock the form closes before fetching data, and FormClosing skips saving and
      ' ReleaseExclusion on the same flag.
      If Me.IsRegistExclusionError Then
        Me.CloseMe()
        Exit Sub
      End If
      Dim service As New ShzV272HonsokuInputHojinBusinessLogicGW
      m_CommonDS = service.GetData(Me.UserContext)

      ' Recalculates the fetched data with CalcIppanAll and merges the result into m_CommonDS
      ' before any node is added.
      m_CommonDS.SetDataFromDS(New ShzHonsokuInputBusinessLogicGW() _
                               .CalcIppanAll(Me.UserContext, _
                                             m_CommonDS.GetAllDataSet))

      'ノードの追加 帳表はこの間に追加していく
      If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
        ' FuhyoYoshikiKbn "0" lists only Fuhyo2, "1" lists Fuhyo22 and Fuhyo1, and any other value
        ' lists neither.
        Me.NodeAdd("frmShzV272Fuhyo2", "付表２", "frmShzV272Fuhyo2", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
      ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
        Me.NodeAdd("frmShzV272Fuhyo22", "付表２－(２)", "frmShzV272Fuhyo22", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
        Me.NodeAdd("frmShzV272Fuhyo1", "付表１", "frmShzV272Fuhyo1", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
      End If

      If m_CommonDS.ShzBaseData.T_ShzBase(0).TokuKazeiShiireKbn Then
        Me.NodeAdd("frmShzV272TokuKazeiShiire", "特定課税仕入れがある場合の課税標準額等の内訳書", "frmShzV272TokuKazeiShiire", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
      End If
      Me.NodeAdd("frmShzV272ShinkokushoIppan", "消費税申告書（一般用）", "frmShzV272ShinkokushoIppan", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)

      'ツリーの親ノードの追加
      Me.NodeAdd("Kanpu", "消費税の還付申告に関する明細書", String.Empty, Nothing, Nothing, NodeStyle.Default, System.Windows.Forms.CheckState.Indeterminate, Nothing, False)

      '親の子ノード
      Me.NodeAdd("frmShzKanpuMeisai", "表面", "frmShzKanpuMeisai", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, "Kanpu", True)
      ' Both Kanpu children name the parent node added just before by its "Kanpu" key.
      Me.NodeAdd("frmShzKanpuMeisaiHojin", "裏面", "frmShzKanpuMeisaiHojin", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, "Kanpu", True)

      CreateInstance()

      Me.treBase.ExpandAll()

      Dim shz272Shinkokusho As Shz.Data2005.ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow
      ' An empty first row is added when none exists, so the value below has a row to be stored
      ' in.
      If m_CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan.Count() = 0 Then
        shz272Shinkokusho = m_CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan.NewT_ShzV272ShinkokushoIppanRow
        m_CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan.Rows.Add(shz272Shinkokusho)
      Else
        shz272Shinkokusho = m_CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0)
      End If
      If shz272Shinkokusho.IsKijunkikanKazeiuriageNull Then
        Dim kazeiUriage = Me.GetKazeiUriage()
        ' Filled only while null. DBNull stays DBNull; otherwise the value is divided by 1000 and
        ' passed to Math.RoundDown with 0 digits, so 9,876,543 gives 9,876.543 before that call.
        shz272Shinkokusho.NKijunkikanKazeiuriage = If(kazeiUriage Is DBNull.Value, kazeiUriage, Math.RoundDown(CDec(kazeiUriage) / 1000, 0))
      End If

    Catch ex As Exception
      m_IsLoadError = True

      Framework.UI.UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, _
      System.Windows.Forms.MessageBoxButtons.OK, _
      System.Windows.Forms.MessageBoxIcon.Error, False)

      Me.CloseMe()
    End Try
  End Sub

  ''' <summary>
  ''' 消費税情報入力（本則課税 法人用）画面　クローズ事象
  ''' </summary>
  ''' <param name="sender">
  ''' </param>
  ''' <param name="e">
  ''' </param>
  ''' <remarks>
  ''' </remarks>
  Private Sub frmShzV272HonsokuInputHojin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    Try
      If Me.IsRegistExclusionError Then Exit Sub
      ' Exit Sub still runs the Finally block, which releases the lock because e.Cancel stays
      ' unset.
      If m_IsLoadError Then Exit Sub

      If TypeOf Me.CurrentPage Is frmShzTreePageBase Then
        If DirectCast(Me.CurrentPage, frmShzTreePageBase).PageClose Then
          e.Cancel = True
          Exit Sub
        End If
      End If

      ' A True result cancels the close without saving, and the Finally block keeps the lock.
      If IsV272HonsokuCloseCheck() Then
        e.Cancel = True
        Exit Sub
      End If

      'Excelの再計算と数式の解析を強制
      ExecAutoCalcAll()

      '本則課税一般用
      Dim service As New ShzV272HonsokuInputHojinBusinessLogicGW
      ' Saved after ExecAutoCalcAll, so the forced recalculation is included.
      service.SetData(Me.UserContext, m_CommonDS)

    Catch ex As Exception
      ' A save error cancels the close; the form keeps the unsaved data and the lock.
      Framework.UI.UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, _
      System.Windows.Forms.MessageBoxButtons.OK, _
      System.Windows.Forms.MessageBoxIcon.Error, False)
      e.Cancel = True
    Finally
      ' Releases the lock only if it was obtained and nothing cancelled the close.
      If Not Me.IsRegistExclusionError Then
        If Not e.Cancel Then
          Me.ReleaseExclusion()
        End If
      End If
    End Try
  End Sub

End Class
