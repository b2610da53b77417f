' Runs a tree-based input form under a record lock. Load takes the lock, fetches m_CommonDS
' through ShzV272HonsokuInputBusinessLogicGW, presets Kbn flags when FormKbn is "0" and
' recalculates with CalcIppanAll. It then builds the page tree from FormKbn, FuhyoYoshikiKbn and
' TokuKazeiShiireKbn. FormClosing lets the current page and IsV272HonsokuCloseCheck veto the
' close, forces recalculation, writes m_CommonDS back through the same gateway and releases the
' lock in its Finally block. m_IsLoadError carries a load failure from Load into FormClosing.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinTree

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("11.1.2")> _
Public Class frmShzV272HonsokuInput

  ''' <summary>
  ''' Set only in Load's Catch. FormClosing reads it to exit before the page checks and SetData, so
  ''' a failed load is never saved, while its Finally block still releases the lock.
  ''' </summary>
  Dim m_IsLoadError As Boolean = False

  ''' <summary>
  ''' 消費税情報入力（本則課税）画面　ロード事象
  ''' </summary>
  ''' <param name="sender">
  ''' </param>
  ''' <param name="e">
  ''' </param>
  ''' <remarks>
  ''' </remarks>
  Private Sub frmShzV272HonsokuInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      'レコードロック
      Me.RegistExclusion()

      ' If the lock was not obtained, the form closes before any data is fetched, and FormClosing
      ' checks the same flag to skip both saving and ReleaseExclusion.
      If Me.IsRegistExclusionError Then
        Me.CloseMe()
        Exit Sub
      End If
      Dim service As New ShzV272HonsokuInputBusinessLogicGW
      m_CommonDS = service.GetData(Me.UserContext)
      ' Only for FormKbn "0", Kbn flags are set on row 0 of several tables before CalcIppanAll
      ' runs, so the calculation sees them. Each of these tables must already hold a first row, or
      ' the indexing throws and Load's Catch closes the form.
      If Me.FormKbn.Equals("0") Then
        ' With TokuKazeiShiireKbn the _1B/_1C pair is set, plus TokuKazeiShiire's Kingaku2Kbn when
        ' FuhyoYoshikiKbn is "0". Otherwise the 1B/1C pair is set, plus ShinkokushoIppan's
        ' IppanKingaku1Kbn under the same condition.
        If m_CommonDS.ShzBaseData.T_ShzBase(0).TokuKazeiShiireKbn = True Then
          m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku1_1BKbn = True
          m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku1_1CKbn = True
          If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
            m_CommonDS.ShzV272TokuKazeiShiire.T_ShzV272TokuKazeiShiire(0).Kingaku2Kbn = True
          End If
        Else
          m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku1BKbn = True
          m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku1CKbn = True
          If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
            m_CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).IppanKingaku1Kbn = True
          End If
        End If

        ' These Fhyo2 and Fhyo2_2 flags are set for FormKbn "0" whatever TokuKazeiShiireKbn or
        ' FuhyoYoshikiKbn hold.
        m_CommonDS.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).Fhyo2Kingaku1Kbn = True
        m_CommonDS.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).Fhyo2Kingaku8Kbn = True
        m_CommonDS.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).Fhyo2_2Kingaku1BKbn = True
        m_CommonDS.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).Fhyo2_2Kingaku1CKbn = True
        m_CommonDS.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).Fhyo2_2Kingaku8BKbn = True
        m_CommonDS.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).Fhyo2_2Kingaku8CKbn = True
      End If

      ' Sends every dataset from GetAllDataSet to CalcIppanAll and merges the result back into
      ' m_CommonDS, so the tree and the base-period value below read recalculated data.
      m_CommonDS.SetDataFromDS(New ShzHonsokuInputBusinessLogicGW() _
                               .CalcIppanAll(Me.UserContext, _
                                             m_CommonDS.GetAllDataSet))
      ' Calculation-sheet nodes appear only for FormKbn "1". FuhyoYoshikiKbn "0" adds the
      ' frmShzV272 set, "1" adds the frmShz8Per set, and any other value adds none.
      If Me.FormKbn.Equals("1") Then
        If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
          Me.NodeAdd("frmShzV272KazeiKeisanJigyo", "[事業]課税取引金額計算表", "frmShzV272KazeiKeisanJigyo", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
          Me.NodeAdd("frmShzV272KazeiKeisanNogyo", "[農業]課税取引金額計算表", "frmShzV272KazeiKeisanNogyo", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
          Me.NodeAdd("frmShzV272KazeiKeisanFudosan", "[不動産]課税取引金額計算表", "frmShzV272KazeiKeisanFudosan", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
          Me.NodeAdd("frmShzV272KazeiUriage", "課税売上高計算表", "frmShzV272KazeiUriage", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
          Me.NodeAdd("frmShzV272KazeiShiire", "課税仕入高計算表", "frmShzV272KazeiShiire", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)

        ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
          Me.NodeAdd("frmShz8PerKazeiKeisanJigyo", "[事業]課税取引金額計算表", "frmShz8PerKazeiKeisanJigyo", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
          Me.NodeAdd("frmShz8PerKazeiKeisanNogyo", "[農業]課税取引金額計算表", "frmShz8PerKazeiKeisanNogyo", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
          Me.NodeAdd("frmShz8PerKazeiKeisanFudosan", "[不動産]課税取引金額計算表", "frmShz8PerKazeiKeisanFudosan", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
          Me.NodeAdd("frmShz8PerKazeiUriage", "課税売上高計算表", "frmShz8PerKazeiUriage", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
          Me.NodeAdd("frmShz8PerKazeiShiire", "課税仕入高計算表", "frmShz8PerKazeiShiire", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
        End If
      End If

      'ノードの追加 帳表はこの間に追加していく
      If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
        ' Under FuhyoYoshikiKbn "0" only Fuhyo2 is listed. The "1" branch lists Fuhyo22 and
        ' Fuhyo1, and any other value lists neither.
        Me.NodeAdd("frmShzV272Fuhyo2", "付表２", "frmShzV272Fuhyo2", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
      ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
        Me.NodeAdd("frmShzV272Fuhyo22", "付表２－(２)", "frmShzV272Fuhyo22", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
        Me.NodeAdd("frmShzV272Fuhyo1", "付表１", "frmShzV272Fuhyo1", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
      End If

      ' The TokuKazeiShiire page is listed only when its flag is set, while the ShinkokushoIppan
      ' page after it is always added.
      If m_CommonDS.ShzBaseData.T_ShzBase(0).TokuKazeiShiireKbn Then
        Me.NodeAdd("frmShzV272TokuKazeiShiire", "特定課税仕入れがある場合の課税標準額等の内訳書", "frmShzV272TokuKazeiShiire", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)
      End If
      Me.NodeAdd("frmShzV272ShinkokushoIppan", "消費税申告書（一般用）", "frmShzV272ShinkokushoIppan", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, Nothing, False)

      'ツリーの親ノードの追加
      Me.NodeAdd("Kanpu", "消費税の還付申告に関する明細書", String.Empty, Nothing, Nothing, NodeStyle.Default, System.Windows.Forms.CheckState.Indeterminate, Nothing, False)

      '親の子ノード
      Me.NodeAdd("frmShzKanpuMeisai", "表面", "frmShzKanpuMeisai", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, "Kanpu", True)
      ' Both children name the "Kanpu" node added just before as their parent, and that parent has
      ' no page key and starts Indeterminate.
      Me.NodeAdd("frmShzKanpuMeisaiKojin", "裏面", "frmShzKanpuMeisaiKojin", Nothing, Nothing, NodeStyle.Standard, System.Windows.Forms.CheckState.Checked, "Kanpu", True)

      CreateInstance()

      Me.treBase.ExpandAll()

      Dim shz272Shinkokusho As Shz.Data2005.ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow
      ' Adds an empty first row when none exists, so the base-period sales value below has a row
      ' to be stored in.
      If m_CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan.Count() = 0 Then
        shz272Shinkokusho = m_CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan.NewT_ShzV272ShinkokushoIppanRow
        m_CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan.Rows.Add(shz272Shinkokusho)
      Else
        shz272Shinkokusho = m_CommonDS.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0)
      End If
      ' Fills the value only while it is null, so a value already stored is kept on later loads.
      If shz272Shinkokusho.IsKijunkikanKazeiuriageNull Then
        Dim kazeiUriage = Me.GetKazeiUriage()
        ' DBNull passes through unchanged. Otherwise the value is divided by 1000 and given to
        ' Math.RoundDown with 0 digits; for example, 12,345,678 becomes 12,345.678 before that
        ' call.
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
  ''' 消費税情報入力（本則課税）画面　クローズ事象
  ''' </summary>
  ''' <param name="sender">
  ''' </param>
  ''' <param name="e">
  ''' </param>
  ''' <remarks>
  ''' </remarks>
  Private Sub frmShzV272HonsokuInput_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    Try
      ' No lock was obtained, so nothing is saved and the Finally block leaves the lock alone.
      If Me.IsRegistExclusionError Then Exit Sub
      ' Exit Sub still runs the Finally block, and since e.Cancel is unset there, the lock taken
      ' in Load is released without saving.
      If m_IsLoadError Then Exit Sub

      If TypeOf Me.CurrentPage Is frmShzTreePageBase Then
        If DirectCast(Me.CurrentPage, frmShzTreePageBase).PageClose Then
          e.Cancel = True
          Exit Sub
        End If
      End If

      ' A True result keeps the form open with no save, and the Finally block keeps the lock.
      If IsV272HonsokuCloseCheck() Then
        e.Cancel = True
        Exit Sub
      End If

      'Excelの再計算と数式の解析を強制
      ExecAutoCalcAll()

      '本則課税一般用
      Dim service As New ShzV272HonsokuInputBusinessLogicGW

      ' Runs after ExecAutoCalcAll, so the saved data includes the forced recalculation.
      service.SetData(Me.UserContext, m_CommonDS)

    Catch ex As Exception
      ' A save error is reported and cancels the close, so the form stays open with the unsaved
      ' data and keeps the lock.
      Framework.UI.UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, _
      System.Windows.Forms.MessageBoxButtons.OK, _
      System.Windows.Forms.MessageBoxIcon.Error, False)
      e.Cancel = True
    Finally
      ' Runs on every exit above. The lock is released only when it was obtained and no page,
      ' close check or save error cancelled the close.
      If Not Me.IsRegistExclusionError Then
        If Not e.Cancel Then
          Me.ReleaseExclusion()
        End If
      End If
    End Try
  End Sub

End Class
