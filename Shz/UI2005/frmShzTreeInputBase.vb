' Base form for tree-navigated input screens. Its page controls sit directly in pnlBaseApp and all
' edit one shared dataset, m_CommonDS, which this form disposes when it closes. RegistExclusion
' fills exParam and registers a lock through ExclusionController; ReleaseExclusion reuses that
' same exParam, so it belongs after a registration. The close checks read m_CommonDS. When a rule
' fails they show a message, switch the tree to the page holding the value, focus a control there
' and return True; False means no rule stopped. Several checks also ask whether to zero the
' amounts concerned or clear special-rule flags, writing the answer into m_CommonDS and the
' visible editors.
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Common.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

''' <summary>
''' 消費税入力基本画面。
''' </summary>
Public Class frmShzTreeInputBase
    Inherits Framework.UI.TreeInputBase2

#Region "メンバ定義"

    ''' <summary>
    ''' 入力する個別データのコンテナ
    ''' </summary>
    Public m_CommonDS As ShzCommonResultData
    ''' <summary> 固定データ </summary>
    Protected m_FixGuideData As Framework.Data.FixGuideData

    ''' <summary> 画面区分 </summary>
    Protected m_FormKbn As String
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' ページを取得します。
    ''' </summary>
    Public ReadOnly Property Pages() As ArrayList
        Get
            ' Builds a new list on every read. It holds only direct children of pnlBaseApp that
            ' are frmShzTreePageBase instances, in the order of the panel's Controls collection.
            ' Controls nested deeper and other panel children are skipped, and an empty panel
            ' yields an empty list rather than Nothing.
            Dim result As New ArrayList
            For Each ctrl As Control In pnlBaseApp.Controls
                If TypeOf ctrl Is frmShzTreePageBase Then
                    result.Add(ctrl)
                End If
            Next
            Return result
        End Get
    End Property
    ''' <summary>
    ''' 固定用データコンテナを取得します。
    ''' </summary>
    ''' <value>固定用データコンテナ</value>
    ''' <returns>固定用データコンテナ</returns>
    Public ReadOnly Property FixGuideData() As Framework.Data.FixGuideData
        Get
            Return m_FixGuideData
        End Get
    End Property

    ''' <summary>
    ''' 画面区分を取得および設定します。
    ''' </summary>
    ''' <value>画面区分</value>
    ''' <returns>画面区分</returns>
    Public Property FormKbn() As String
        Get
            Return m_FormKbn
        End Get
        Set(ByVal value As String)
            m_FormKbn = value
        End Set
    End Property

    ''' <summary>
    ''' Lock parameters filled by RegistExclusion and read again by ReleaseExclusion. Because the
    ''' same object is reused, the check and the release send the same GUID, office, user, client
    ''' and year ranges that were registered.
    ''' </summary>
    Private exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Set False at the start of each RegistExclusion. It becomes True when the server refuses the
    ''' lock or registration throws. It is exposed through IsRegistExclusionError because a refusal
    ''' is reported by message only and does not throw.
    ''' </summary>
    Private m_isExclusionError As Boolean
    Public ReadOnly Property IsRegistExclusionError() As Boolean
        Get
            Return m_isExclusionError
        End Get
    End Property

#End Region

#Region "イベント"
    ''' <summary>
    ''' 画面ロード時に呼ばれます。
    ''' </summary>
    Private Sub frmShzTreeInputBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' When a data holder was passed in, its first GeneralData entry becomes m_FormKbn.
        ' Convert.ToString turns a Nothing entry into an empty string, and DirectCast throws if
        ' the holder is not a GeneralDataHolder. Without a holder, m_FormKbn keeps whatever was
        ' set through FormKbn before Load.
        If DataHolder IsNot Nothing Then
            m_FormKbn = Convert.ToString(DirectCast(DataHolder, Framework.UI.GeneralDataHolder).GeneralData(0))
        End If

    End Sub
    ''' <summary>
    ''' 画面が閉じられる時に発生します
    ''' </summary>
    Private Sub frmShzTreeInputBase_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Disposes the shared dataset and drops the reference once the form has closed. The close
        ' checks dereference m_CommonDS without a guard, so they must not run after this point;
        ' only SetKaniKeigenTokurei tests for Nothing.
        If Not IsNothing(m_CommonDS) Then m_CommonDS.Dispose()
        m_CommonDS = Nothing
    End Sub

#End Region

#Region "ファンクションキー押下"
    Private Sub frmShzTreeInputBase_SF1KeyDown() Handles MyBase.SF1KeyDown
        Try
            ' Handler for the base SF1KeyDown event: hands this form to the shared FormController
            ' instance. Any exception is caught here and shown as an error message rather than
            ' propagated to the base class key handling.
            FormController.Instance.ShowWindow(Me)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub frmShzTreeInputBase_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            ' F12KeyDown closes only this form, through the shadowing Close further down, which
            ' already catches exceptions from MyBase.Close and shows them. This outer Catch
            ' handles anything that escapes that wrapper.
            Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub frmShzTreeInputBase_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            ' SF12KeyDown calls AllClose on the shared FormController instead of closing just this
            ' form; failures are shown with the same message as the other key handlers.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "排他制御（子供の問題サーバースイッチ）"
    ''' <summary>
    ''' 排他処理を行います。
    ''' </summary>
    ''' <remarks>子供の問題サーバースイッチを排他しています。</remarks>
    Protected Sub RegistExclusion()
        Try
            ' Cleared first so that an earlier refusal does not linger after a registration that
            ' succeeds.
            m_isExclusionError = False
            ' A new GUID is generated on every call, so each registration has its own identity. A
            ' second call overwrites the GUID that ReleaseExclusion will later send.
            exParam.ExclusionGuid = Guid.NewGuid.ToString()
            exParam.JimushoID = UserContext.JimushoID
            exParam.UserID = UserContext.User.UserID
            exParam.NaibuID = UserContext.Komonsaki.NaibuID

            ' Two year ranges are sent. FromNendo/ToNendo take the client's basic fiscal-year
            ' range, and SystemFromNendo/SystemToNendo take its FromJigyoNendo/ToJigyoNendo range.
            exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo

            exParam.SubSystemID = UserContext.SubSystemID
            ' A fixed function id goes with every lock from this form, so a registration and a
            ' later release from here carry the same id.
            exParam.DetailesFuncID = "ShzF"
            Dim gw As New ExclusionController
            ' Registers at the Komonsaki level with False as the last argument. A False
            ' CheckResult means the lock was not granted.
            Dim result As ExclusionResultData = gw.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.Komonsaki, False)
            If result.CheckResult = False Then
                m_isExclusionError = True
                ' A refused lock is shown to the user and recorded in m_isExclusionError, but the
                ' method still returns normally. Callers must read IsRegistExclusionError to
                ' decide whether input may continue.
                UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki")
            End If

        Catch ex As Exception
            ' On any exception the flag is set before rethrowing, so IsRegistExclusionError reads
            ' True even though the caller also receives the exception.
            m_isExclusionError = True
            Throw ex
        End Try
    End Sub

    ''' <summary>
    '''    排他解除を行います。
    ''' </summary>
    ''' <remarks>子供の問題サーバースイッチを排他しています。</remarks>
    Protected Sub ReleaseExclusion()
        ' Release takes two steps. ExclusionCheck runs first at level None. ExclusionRelease, with
        ' True as its last argument, runs only when that check returns a False CheckResult; a True
        ' result leaves the lock in place. Both calls use the exParam filled by the last
        ' RegistExclusion.
        Dim gw As New ExclusionController
        'チェック
        Dim result As ExclusionResultData = gw.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)
        If result.CheckResult = False Then
            Dim success As Boolean = gw.ExclusionRelease(UserContext, exParam, True)
        End If

    End Sub

#End Region

#Region "エラーチェック"

    ''' <summary>
    ''' Works on the dataset passed in, not on m_CommonDS. Check8PerKazeiUriage returns a flag: "1"
    ''' maps to Shz_Err_5OkuOver and "2" to Shz_Err_95PerUnder. For any other flag, "0" included, no
    ''' message appears and False is returned. Example: a flag of "2" shows the 95% message and
    ''' returns True.
    ''' </summary>
    Protected Function Is8PerKojoCalcError(ByVal commonDs As ShzCommonResultData) As Boolean
        ' 5億以下、95％未満エラーチェック

        Dim errId As String = String.Empty
        Dim kojoCalcFlg As String = ShzUICommon.Check8PerKazeiUriage(UserContext, commonDs.ShzBaseData, commonDs.Shz8perShinkokushoIppan, commonDs.Shz8perFhyo2Ippan, commonDs.Shz8perFhyo22Ippan)
        If kojoCalcFlg = "1" Then
            errId = "Shz_Err_5OkuOver"
        ElseIf kojoCalcFlg = "2" Then
            errId = "Shz_Err_95PerUnder"
        End If

        If errId <> String.Empty Then
            UIUtil.ShowMessage(UserContext, errId)
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Returns NKazeiUriage from the client's sales-record row two periods back, or DBNull.Value
    ''' when no such row exists. It reads the first M_CmmKomonsakiInfo row, so that table must hold
    ''' at least one row.
    ''' </summary>
    Protected Function GetKazeiUriage() As Object

        Dim value As Object = System.DBNull.Value

        Dim sekiseiData As ShzKomonsakiEigyoSeisekiData = m_CommonDS.ShzKomonsakiEigyoSeisekiData
        Dim drKomon As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        ' The first lookup is by period number. With Kisu 10 the filter becomes "Kisu=8". The
        ' DataRow array from Select is cast to the typed row array.
        Dim sekiseiRows() As ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow = CType(sekiseiData.M_CmmKomonsakiEigyoSeiseki.Select(String.Format("Kisu={0}", drKomon.Kisu - 2)), ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow())
        ' The fallback runs only when the period-number lookup finds nothing and both period dates
        ' are present. It matches a row whose start and end dates equal the current period's dates
        ' moved back two years. The dates are put into the filter through their default string
        ' conversion, inside quotes.
        If sekiseiRows.Length = 0 AndAlso Not drKomon.IsFromJigyoNendoNull _
            AndAlso Not drKomon.IsToJigyoNendoNull Then
            sekiseiRows = CType(sekiseiData.M_CmmKomonsakiEigyoSeiseki.Select(String.Format("KishuHiduke='{0}' AND KimatsuHiduke='{1}'", drKomon.FromJigyoNendo.AddYears(-2), drKomon.ToJigyoNendo.AddYears(-2))), ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow())
        End If
        ' The same as Length > 0. When several rows match, only the first one's NKazeiUriage is
        ' returned.
        If Not 0 >= sekiseiRows.Length Then
            value = sekiseiRows(0).NKazeiUriage
        End If
        Return value
    End Function


    ''' <summary>
    ''' Close check for the V272 pages. Reaching End Function or an Exit Function returns the
    ''' Boolean default, False, which means no rule stopped closing. Each True return comes after
    ''' the user has been moved to the field concerned.
    ''' </summary>
    Protected Function IsV272HonsokuCloseCheck() As Boolean
        Dim errId As String
        Dim isError As Boolean
        '５億以下・９５％未満データチェック
        Dim kojoCalcFlg As String = ShzUICommon.CheckV272KazeiUriage(UserContext, m_CommonDS.ShzBaseData, m_CommonDS.ShzV272ShinkokushoIppan, m_CommonDS.ShzV272Fhyo2Ippan, m_CommonDS.ShzV272Fhyo22Ippan)
        ' Runs only when CheckV272KazeiUriage returns a flag other than "0" and CurrentPage is not
        ' frmShzV272Fuhyo2, frmShzV272Fuhyo22 or frmShzV272ShinkokushoIppan. On those three pages
        ' this block is skipped and checking moves on.
        If Not kojoCalcFlg.Equals("0") AndAlso _
            Not TypeOf (CurrentPage) Is frmShzV272Fuhyo2 AndAlso _
            Not TypeOf (CurrentPage) Is frmShzV272Fuhyo22 AndAlso _
            Not TypeOf (CurrentPage) Is frmShzV272ShinkokushoIppan Then

            If kojoCalcFlg.Equals("1") Then
                errId = "Shz_Err_5OkuOver"
            ElseIf kojoCalcFlg.Equals("2") Then
                errId = "Shz_Err_95PerUnder"
            End If

            UIUtil.ShowMessage(UserContext, errId)
            ' treeActiveControl switches CurrentPage to the named page. The DirectCast on the next
            ' line depends on that switch, since it casts CurrentPage to
            ' frmShzV272ShinkokushoIppan to call SetFocusZengakuKojo.
            treeActiveControl("frmShzV272ShinkokushoIppan")
            DirectCast(CurrentPage, frmShzV272ShinkokushoIppan).SetFocusZengakuKojo()
            Return True
        End If

        '特定仕入れを行った課税事業者のエラーチェック
        If Me.IsTokuKazeiShiireKazeiUriageRate95PerOver() Then
            ' For "0", six amounts are tested: items 10 and 11 of T_ShzV272Fhyo2Ippan, and items
            ' 2, 3, 5 and 6 of T_ShzV272TokuKazeiShiire. Example: Fhyo2Kingaku11 = 1 skips the
            ' remaining inner tests and reaches isError = True.
            If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                '付表２の１か２以外のデータが入力されている場合、エラー
                If m_CommonDS.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).Fhyo2Kingaku10 = 0 Then
                    If m_CommonDS.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).Fhyo2Kingaku11 = 0 Then
                        If m_CommonDS.ShzV272TokuKazeiShiire.T_ShzV272TokuKazeiShiire(0).Kingaku2 = 0 Then
                            If m_CommonDS.ShzV272TokuKazeiShiire.T_ShzV272TokuKazeiShiire(0).Kingaku3 = 0 Then
                                If m_CommonDS.ShzV272TokuKazeiShiire.T_ShzV272TokuKazeiShiire(0).Kingaku5 = 0 Then
                                    If m_CommonDS.ShzV272TokuKazeiShiire.T_ShzV272TokuKazeiShiire(0).Kingaku6 = 0 Then
                                        Exit Function
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' Reached when any of the six amounts above is nonzero, since every nested If must
                ' pass to reach Exit Function.
                isError = True
            ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                '付表２の１－２と２－２以外のデータが入力されている場合、エラー
                If m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku1_1A = 0 Then
                    If m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku1_1B = 0 Then
                        If m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku1_1C = 0 Then
                            If m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku1_1D = 0 Then
                                If m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku1_2C = 0 Then
                                    If m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku1_2D = 0 Then
                                        If m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku5_1A = 0 Then
                                            If m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku5_1B = 0 Then
                                                If m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku5_1C = 0 Then
                                                    If m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku5_1D = 0 Then
                                                        If m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku5_2C = 0 Then
                                                            If m_CommonDS.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0).Fhyo1Kingaku5_2D = 0 Then
                                                                If m_CommonDS.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).Fhyo2_2Kingaku10C = 0 Then
                                                                    If m_CommonDS.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).Fhyo2_2Kingaku10D = 0 Then
                                                                        If m_CommonDS.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).Fhyo2_2Kingaku11C = 0 Then
                                                                            If m_CommonDS.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).Fhyo2_2Kingaku11D = 0 Then
                                                                                If m_CommonDS.ShzV272TokuKazeiShiire.T_ShzV272TokuKazeiShiire(0).Kingaku2 = 0 Then
                                                                                    If m_CommonDS.ShzV272TokuKazeiShiire.T_ShzV272TokuKazeiShiire(0).Kingaku3 = 0 Then
                                                                                        If m_CommonDS.ShzV272TokuKazeiShiire.T_ShzV272TokuKazeiShiire(0).Kingaku5 = 0 Then
                                                                                            If m_CommonDS.ShzV272TokuKazeiShiire.T_ShzV272TokuKazeiShiire(0).Kingaku6 = 0 Then
                                                                                                Exit Function
                                                                                            End If
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                isError = True
            End If

            If isError = True Then
                '「特定課税仕入れを行った課税事業者に該当しません。入力データを削除してよいですか」処理
                If UIUtil.ShowMessage(UserContext, "Shz_Con_V272TokuKazeiErr") = DialogResult.Yes Then
                    ' Yes clears TokuKazeiShiireKbn in the base row. The entered amounts stay as
                    ' they are, and the function falls through to return False, so closing
                    ' continues.
                    m_CommonDS.ShzBaseData.T_ShzBase(0).TokuKazeiShiireKbn = False
                Else
                    ' No leaves the flag set. GetFirstControl is started from the page itself, so
                    ' focus lands on the page's first enabled tab stop; SetPanelScrollPosition
                    ' runs for the page and True stops closing.
                    GetFirstControl(CurrentPage).Focus()
                    ShzUICommon.SetPanelScrollPosition(CurrentPage)
                    Return True
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Close check for the 10Per full-calculation return. The rules run in this order: the
    ''' purchase-tax flag, special-rule period dates, business dates in T05x01x, entered amounts
    ''' when the rate is 95 or more, and the sales threshold for the special rules. isPreview
    ''' affects only the last step. The function ends returning False when nothing stopped it.
    ''' </summary>
    Protected Function Is10PerHonsokuCloseCheck(ByVal isPreview As Boolean) As Boolean
        Dim errId As String
        Dim kojoCalcFlg As String = ShzUICommon.Check10PerKazeiUriage(UserContext, m_CommonDS.Shz10PerShinkokushoIppan, m_CommonDS.Shz10PerFhyo2_1Ippan)
        ' Same pattern as the V272 check, but Check10PerKazeiUriage receives only the return table
        ' and the Fhyo2_1 table. The check is skipped while CurrentPage is frmShz10PerFuhyo21,
        ' frmShz10PerFuhyo22 or frmShz10PerShinkokushoIppan.
        If Not kojoCalcFlg.Equals("0") AndAlso _
            Not TypeOf (CurrentPage) Is frmShz10PerFuhyo21 AndAlso _
            Not TypeOf (CurrentPage) Is frmShz10PerFuhyo22 AndAlso _
            Not TypeOf (CurrentPage) Is frmShz10PerShinkokushoIppan Then

            If kojoCalcFlg.Equals("1") Then
                errId = "Shz_Err_5OkuOver"
            ElseIf kojoCalcFlg.Equals("2") Then
                errId = "Shz_Err_95PerUnder"
            End If

            UIUtil.ShowMessage(UserContext, errId)
            treeActiveControl("frmShz10PerShinkokushoIppan")
            DirectCast(CurrentPage, frmShz10PerShinkokushoIppan).SetFocusZengakuKojo()
            Return True
        End If

        'ここから2012年度改正
        'V27改正（軽減税率制度）対応
        '軽減売上割合又は小売等軽減仕入割合が適用される課税期間のときに、
        '５％売上げ用特例の適用ができない
        Dim result As String = "0"
        Dim tekiyoKikanErrMsg As String
        Dim tekiyoKikanErrForm As String
        Dim tekiyoKikanFromDate As Object
        Dim tekiyoKikanToDate As Object
        ' Index i selects one of three special-rule tables: 1 is T05x01x, 2 is T05x02x and 3 is
        ' T05x03x. Each is visited only when its KeigenTokurei5_iKbn flag in the base row is True.
        ' Example: with only 5_2 set, i = 1 and i = 3 are skipped, and only T05x02x's period is
        ' checked.
        For i As Integer = 1 To 3
            If i = 1 Then
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = False Then
                    Continue For
                End If
                tekiyoKikanErrForm = "frmShz10PerT05x01x"
                tekiyoKikanErrMsg = "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)"
                tekiyoKikanFromDate = m_CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0).NFromTaishoKikan
                tekiyoKikanToDate = m_CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0).NToTaishoKikan
            ElseIf i = 2 Then
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn = False Then
                    Continue For
                End If
                tekiyoKikanErrForm = "frmShz10PerT05x02x"
                tekiyoKikanErrMsg = "課税資産の譲渡等の対価の額の計算表(小売等軽減仕入割合を使用する課税期間用)"
                tekiyoKikanFromDate = m_CommonDS.Shz10PerT05x02x.T_Shz10PerT05x02x(0).NFromTaishoKikan
                tekiyoKikanToDate = m_CommonDS.Shz10PerT05x02x.T_Shz10PerT05x02x(0).NToTaishoKikan
            ElseIf i = 3 Then
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn = False Then
                    Continue For
                End If
                tekiyoKikanErrForm = "frmShz10PerT05x03x"
                tekiyoKikanErrMsg = "課税仕入れ等の税額の計算表(小売等軽減売上割合を使用する課税期間用)"
                tekiyoKikanFromDate = m_CommonDS.Shz10PerT05x03x.T_Shz10PerT05x03x(0).NFromTaishoKikan
                tekiyoKikanToDate = m_CommonDS.Shz10PerT05x03x.T_Shz10PerT05x03x(0).NToTaishoKikan
            End If

            ' CheckTokureiTaishoKikan gets the loop index as the rule number, the return's taxable
            ' period, and the table's nullable target period. Any result other than "0" stops the
            ' loop, so tekiyoKikanErrForm and tekiyoKikanErrMsg still describe the failing table.
            ' With every flag off, no call is made and result stays "0".
            result = ShzUICommon.CheckTokureiTaishoKikan(i _
                                                                , m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).FromKazeiKikan _
                                                                , m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).ToKazeiKikan _
                                                                , tekiyoKikanFromDate _
                                                                , tekiyoKikanToDate)

            'エラー発生時
            If Not result.Equals("0") Then
                Exit For
            End If
        Next


        If Not result.Equals("0") Then

            ' The table's description replaces the "Tokurei" placeholder in the message. The tree
            ' then moves to that table's page and focuses txtFromTaishoKikan. The next line casts
            ' ActiveControl to the date editor to mark it, which works only because Focus has just
            ' made that editor the page's active control.
            UIUtil.ShowMessage(UserContext, "Shz_Err_Tokurei_TekiyoKikan", "Tokurei", tekiyoKikanErrMsg)
            treeActiveControl(tekiyoKikanErrForm)
            UIUtil.FindControl(CurrentPage, "txtFromTaishoKikan").Focus()
            DirectCast(CurrentPage.ActiveControl, Framework.UI.JalnorexDateTimeEditor2).SetError()

            ShzUICommon.SetPanelScrollPosition(CurrentPage)
            Return True
        End If

        ' Runs after the period checks, so a period error is reported first. Inside, it checks
        ' T05x01x business dates only when KeigenTokurei5_1Kbn is set.
        If IsErrorT05x01xEigyoDate() = True Then
            Return True
        End If


        '課税売り上げエラーチェック
        If CDec(NullReplace.NDec(m_CommonDS.Shz10PerFhyo2_1Ippan.T_Shz10PerFhyo2_1Ippan(0).KazeiUriageRate)) >= 95 Then


            ' Each name serves twice: as a column of the matching data row, and with a "txt"
            ' prefix as the name of the numeric editor on the matching page, which the clearing
            ' loop below looks up. Renaming a column therefore also means renaming its editor.
            Dim tokuKazeiArr1() As String = New String() {"Fhyo1_1Kingaku1_2X", "Fhyo1_1Kingaku1_2E", "Fhyo1_1Kingaku1_2F" _
                                                         , "Fhyo1_1Kingaku5_2X", "Fhyo1_1Kingaku5_2E", "Fhyo1_1Kingaku5_2F"}

            Dim tokuKazeiArr1_2() As String = New String() {"Fhyo1_2Kingaku1_2C", "Fhyo1_2Kingaku1_2X" _
                                                         , "Fhyo1_2Kingaku5_2C", "Fhyo1_2Kingaku5_2X"}

            Dim tokuKazeiArr2() As String = New String() {"Fhyo2_1Kingaku11X", "Fhyo2_1Kingaku11E", "Fhyo2_1Kingaku11F" _
                                                         , "Fhyo2_1Kingaku12X", "Fhyo2_1Kingaku12E", "Fhyo2_1Kingaku12F"}

            Dim tokuKazeiArr2_2() As String = New String() {"Fhyo2_2Kingaku11C", "Fhyo2_2Kingaku11X" _
                                                         , "Fhyo2_2Kingaku12C", "Fhyo2_2Kingaku12X"}

            Dim tokuKazeiArr3() As String = New String() {"Kingaku13_2", "Kingaku14_2"}
            Dim tokuKazeiArr4() As String = New String() {"Kingaku8", "Kingaku9", "Kingaku10", "Kingaku19"}
            ' Becomes True at the first nonzero amount, and every later group is then skipped.
            ' Groups are scanned in this order: Fhyo1_1, Fhyo1_2, Fhyo2_1, Fhyo2_2, then T05x03x
            ' only when KeigenTokurei5_3Kbn is set, then Kazeihyojun.
            Dim result2 As Boolean = False

            With m_CommonDS

                '付表１の１
                For Each columnName As String In tokuKazeiArr1
                    'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                    If CDec(NullReplace.NDec(.Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0)(columnName))) <> 0 Then
                        result2 = True
                        Exit For
                    End If
                Next

                '付表１の２
                If result2 = False Then
                    For Each columnName As String In tokuKazeiArr1_2
                        'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                        If CDec(NullReplace.NDec(.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)(columnName))) <> 0 Then
                            result2 = True
                            Exit For
                        End If
                    Next
                End If

                '付表２の１
                If result2 = False Then
                    For Each columnName As String In tokuKazeiArr2
                        'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                        If CDec(NullReplace.NDec(.Shz10PerFhyo2_1Ippan.T_Shz10PerFhyo2_1Ippan(0)(columnName))) <> 0 Then
                            result2 = True
                            Exit For
                        End If
                    Next
                End If

                '付表２の２
                If result2 = False Then
                    For Each columnName As String In tokuKazeiArr2_2
                        'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                        If CDec(NullReplace.NDec(.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0)(columnName))) <> 0 Then
                            result2 = True
                            Exit For
                        End If
                    Next
                End If

                If result2 = False Then
                    '小売等消費税割合を使用する場合の税率の計算表

                    If .ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn = True Then
                        For Each columnName As String In tokuKazeiArr3
                            'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                            If CDec(NullReplace.NDec(.Shz10PerT05x03x.T_Shz10PerT05x03x(0)(columnName))) <> 0 Then
                                result2 = True
                                Exit For
                            End If
                        Next
                    End If
                End If

                ' Kazeihyojun columns are scanned whenever nothing nonzero was found earlier,
                ' whatever the special-rule flags say.
                If result2 = False Then
                    '課税標準額に対する消費税額（第４種経過）再計算の特例
                    For Each columnName As String In tokuKazeiArr4
                        'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                        If CDec(NullReplace.NDec(.Shz10PerKazeihyojun.T_Shz10PerKazeihyojun(0)(columnName))) <> 0 Then
                            result2 = True
                            Exit For
                        End If
                    Next
                End If
            End With

            ' Two confirmations follow. Yes to both zeroes the amounts. Yes then No changes
            ' nothing and lets checking continue to the threshold step. No to the first moves
            ' focus and returns True.
            If result2 Then
                If UIUtil.ShowMessage(UserContext, "Shz_Con_NotApplicableTokuKazei") = Windows.Forms.DialogResult.Yes Then
                    If UIUtil.ShowMessage(UserContext, "Shz_Con_NotApplicableTokuKazei2") = Windows.Forms.DialogResult.Yes Then
                        With m_CommonDS
                            ' Every group is zeroed, including the T05x03x columns, even when
                            ' KeigenTokurei5_3Kbn was off and those columns were never scanned.
                            ' Assigning 0D writes a decimal zero into each DataRow column.
                            For Each columnName As String In tokuKazeiArr1
                                'データを削除して良ければ、データを０にする。(該当データ)
                                .Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0)(columnName) = 0D
                            Next
                            For Each columnName As String In tokuKazeiArr1_2
                                'データを削除して良ければ、データを０にする。(該当データ)
                                .Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)(columnName) = 0D
                            Next
                            For Each columnName As String In tokuKazeiArr2
                                'データを削除して良ければ、データを０にする。(該当データ)
                                .Shz10PerFhyo2_1Ippan.T_Shz10PerFhyo2_1Ippan(0)(columnName) = 0D
                            Next
                            For Each columnName As String In tokuKazeiArr2_2
                                'データを削除して良ければ、データを０にする。(該当データ)
                                .Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0)(columnName) = 0D
                            Next
                            For Each columnName As String In tokuKazeiArr3
                                'データを削除して良ければ、データを０にする。(該当データ)
                                .Shz10PerT05x03x.T_Shz10PerT05x03x(0)(columnName) = 0D
                            Next
                            For Each columnName As String In tokuKazeiArr4
                                'データを削除して良ければ、データを０にする。(該当データ)
                                .Shz10PerKazeihyojun.T_Shz10PerKazeihyojun(0)(columnName) = 0D
                            Next
                        End With
                        'データをクリアする
                        For Each form2 As Control In pnlBaseApp.Controls
                            ' The dataset alone is not enough, because each page's editors also
                            ' show the old amounts. Each page in pnlBaseApp is matched by type to
                            ' its column group, and the editor for each column is cleared.
                            If TypeOf (form2) Is frmShzTreePageBase Then
                                With DirectCast(form2, frmShzTreePageBase)
                                    If TypeOf form2 Is frmShz10PerFuhyo11 Then
                                        For Each columnName As String In tokuKazeiArr1
                                            ' Controls.Find searches the page recursively for the
                                            ' editor named "txt" plus the column. Indexing the
                                            ' result with (0) requires such an editor to exist on
                                            ' that page; an empty result throws, which ends the
                                            ' check with an exception.
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    ElseIf TypeOf form2 Is frmShz10PerFuhyo12 Then
                                        For Each columnName As String In tokuKazeiArr1_2
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    ElseIf TypeOf form2 Is frmShz10PerFuhyo21 Then
                                        For Each columnName As String In tokuKazeiArr2
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    ElseIf TypeOf form2 Is frmShz10PerFuhyo22 Then
                                        For Each columnName As String In tokuKazeiArr2_2
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    ElseIf TypeOf form2 Is frmShz10PerT05x03x Then
                                        For Each columnName As String In tokuKazeiArr3
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    ElseIf TypeOf form2 Is frmShz10PerKazeihyojun Then
                                        For Each columnName As String In tokuKazeiArr4
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    End If
                                End With
                            End If
                        Next
                    End If
                Else
                    '課税取引金額の取消をしない場合は、「事業者免税点制度及び簡易課税制度の不適用届出書」欄の先頭バインダにフォーカスを設定する
                    If TypeOf (CurrentPage) Is frmShz10PerShinkokushoIppan Then
                        ' When the user declines, focus goes to txtRangaiUpper1 if the return page
                        ' is showing, otherwise to the first enabled tab stop of the current page.
                        ' True then stops closing.
                        UIUtil.FindControl(CurrentPage, "txtRangaiUpper1").Focus()
                    Else
                        GetFirstControl(CurrentPage).Focus()
                    End If
                    ShzUICommon.SetPanelScrollPosition(CurrentPage)
                    Return True
                End If
            End If
        End If

        Dim isShowMessage As Boolean


        '軽減・特例の各適用税額を超える場合のメッセージ制御(本則課税)

        'P10 1.(2) 課税売上高
        isShowMessage = False
        ' Rule "1" passes KijunkikanKazeiuriage multiplied by 1000, so a stored 5000 reaches
        ' CheckKeigenTokurei as 5000000. The three special-rule flags are passed as they stand at
        ' this point, after any changes made above.
        Dim gw As New ShzCommonLogicGW
        isShowMessage = gw.CheckKeigenTokurei(Me.UserContext _
                                              , "1" _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn _
                                              , m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).KijunkikanKazeiuriage * 1000)

        ' Skipped in preview, so previewing never asks this question or changes the flags.
        If isShowMessage = True AndAlso isPreview = False Then
            If UIUtil.ShowBigMessage(UserContext, "Shz_Con_Tokurei_K_UriageOver") = DialogResult.Yes Then
                ' Yes clears whichever of the three flags are set, and the function ends returning
                ' False. No jumps to the base-period sales field on the return page and returns
                ' True.
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True Then
                    m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = False
                End If
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn = True Then
                    m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn = False
                End If
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn = True Then
                    m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn = False
                End If
            Else
                treeActiveControl("frmShz10PerShinkokushoIppan")
                UIUtil.FindControl(CurrentPage, "txtKijunkikanKazeiuriage").Focus()
                Return True
            End If
        End If
        'ここまで2012年度改正

    End Function

    '2012年度改正 対応不要
    Protected Function Is10PerKaniCloseCheck(ByVal isPreview As Boolean) As Boolean


        ' Close check for the 10Per simplified return. When JigyobunruiKbn is True,
        ' CheckShohizeigakuInput runs first and can stop closing. Unlike the full-calculation
        ' check, only rule 1 (T05x01x) is period-checked here, and there is no 95% amount scan.
        If m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = True Then
            'チェック新方法のチェックを追加
            If CheckShohizeigakuInput() Then
                Return True
            End If
        End If

        'ここから2012年度改正
        'V27改正（軽減税率制度）対応
        '軽減売上割合が適用される課税期間のときに、
        '５％売上げ用特例の適用ができない
        If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True Then
            ' Compares the simplified return's taxable period with T05x01x's target period. Any
            ' result other than "0" shows the message, moves to T05x01x and marks its start-date
            ' editor.
            If ShzUICommon.CheckTokureiTaishoKikan(1 _
                                                   , m_CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).FromKazeiKikan _
                                                   , m_CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).ToKazeiKikan _
                                                   , m_CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0).NFromTaishoKikan _
                                                   , m_CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0).NToTaishoKikan).Equals("0") = False Then
                UIUtil.ShowMessage(UserContext, "Shz_Err_Tokurei_TekiyoKikan", "Tokurei", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)")
                treeActiveControl("frmShz10PerT05x01x")
                UIUtil.FindControl(CurrentPage, "txtFromTaishoKikan").Focus()
                DirectCast(CurrentPage.ActiveControl, Framework.UI.JalnorexDateTimeEditor2).SetError()

                ShzUICommon.SetPanelScrollPosition(CurrentPage)
                Return True
            End If
        End If


        If IsErrorT05x01xEigyoDate() = True Then
            Return True
        End If


        Dim isShowMessage As Boolean = False

        'ここから2013年度改正
        Dim gw As New ShzCommonLogicGW
        ' Rule "2" passes KaniKingaku16 without scaling, whereas the full-calculation checks use
        ' rule "1" with a value multiplied by 1000.
        isShowMessage = gw.CheckKeigenTokurei(Me.UserContext _
                                              , "2" _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn _
                                              , m_CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).KaniKingaku16)

        If isShowMessage = True AndAlso isPreview = False Then
            If UIUtil.ShowBigMessage(UserContext, "Shz_Con_Tokurei_K_UriageOver") = DialogResult.Yes Then
                ' Yes clears only KeigenTokurei5_1Kbn; the 5_2 and 5_3 flags are left as they are,
                ' unlike the full-calculation checks, which clear all three.
                m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = False
            Else
                treeActiveControl("frmShz10PerShinkokushoKani")
                UIUtil.FindControl(CurrentPage, "txtKaniKingaku16").Focus()
                Return True
            End If
        End If
        'ここまで2013年度改正

    End Function

    '2012年度改正 対応不要
    Private Function CheckShohizeigakuInput() As Boolean

        '5_2付表（決算に基づく場合）,5_1付表（一般用）の入力データチェック　新規追加
        Dim quantity As String = String.Empty 'エラーの数量
        Dim hessoSuryoB As Decimal = 0 '控除過大調整税額へセットする金額
        Dim errorKbn As String = String.Empty
        Dim errorKbnW As String = String.Empty
        Dim focusControlName As String
        ' Searches for a column group whose rows 1 to 3 are all zero while one of rows 6 to 19
        ' holds a value. Fhyo5_2Kani is searched first, with suffixes A, B and C, then Fhyo5_1Kani
        ' with D and E. The first hit sets quantity, which ends both searches.
        With m_CommonDS.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)
            For Each suryoKbn As String In New String() {"A", "B", "C"}
                ' The row range is scanned only when rows 1, 2 and 3 for this suffix are all zero.
                ' Example: Fhyo5_2Kingaku1B, 2B and 3B are zero and Fhyo5_2Kingaku12B is 500. The
                ' column name is built from i = 12 and "B", so quantity becomes "B".
                If NullReplace.NDec(.Item(String.Format("Fhyo5_2Kingaku1{0}", suryoKbn))) = 0 _
                    AndAlso NullReplace.NDec(.Item(String.Format("Fhyo5_2Kingaku2{0}", suryoKbn))) = 0 _
                    AndAlso NullReplace.NDec(.Item(String.Format("Fhyo5_2Kingaku3{0}", suryoKbn))) = 0 Then
                    For i As Integer = 6 To 19
                        If NullReplace.NDec(.Item(String.Format("Fhyo5_2Kingaku{0}{1}", i, suryoKbn))) <> 0 Then
                            errorKbn = "付表５－２"
                            ' StrConv with VbStrConv.Wide turns the single-byte suffix into its
                            ' full-width form, so "B" becomes "Ｂ" for the message text.
                            errorKbnW = StrConv(suryoKbn, VbStrConv.Wide, 0)
                            quantity = suryoKbn
                            Exit For
                        End If
                    Next
                End If
                If quantity <> String.Empty Then
                    Exit For
                End If
            Next
        End With

        ' Fhyo5_1Kani is examined only when no Fhyo5_2Kani group matched, so at most one group is
        ' reported.
        If quantity = String.Empty Then
            With m_CommonDS.Shz10PerFhyo5_1Kani.T_Shz10PerFhyo5_1Kani(0)
                For Each suryoKbn As String In New String() {"D", "E"}
                    If NullReplace.NDec(.Item(String.Format("Fhyo5_1Kingaku1{0}", suryoKbn))) = 0 _
                        AndAlso NullReplace.NDec(.Item(String.Format("Fhyo5_1Kingaku2{0}", suryoKbn))) = 0 _
                        AndAlso NullReplace.NDec(.Item(String.Format("Fhyo5_1Kingaku3{0}", suryoKbn))) = 0 Then
                        For i As Integer = 6 To 19
                            If NullReplace.NDec(.Item(String.Format("Fhyo5_1Kingaku{0}{1}", i, suryoKbn))) <> 0 Then
                                errorKbn = "付表５－１"
                                errorKbnW = StrConv(suryoKbn, VbStrConv.Wide, 0)
                                quantity = suryoKbn
                                Exit For
                            End If
                        Next
                    End If
                    If quantity <> String.Empty Then
                        Exit For
                    End If
                Next
            End With

        End If

        If quantity <> String.Empty Then
            ' The table label and the full-width suffix fill the "Fuhyo" and "Kbn" placeholders.
            ' Yes sends the user to fix the entry and returns True. No returns False and lets
            ' closing continue with the data unchanged.
            If UIUtil.ShowMessage(UserContext, "Shz_Con_Fuhyo5_4RanZeroErr", "Fuhyo", errorKbn, "Kbn", errorKbnW) = DialogResult.Yes Then
                ' Suffixes A to C belong to the Fhyo5_2 page and D or E to the Fhyo5_1 page. The
                ' control name is the row-1 editor plus the suffix; for quantity "B" that is
                ' txtFhyo5_2Kingaku1B.
                If quantity = "A" OrElse quantity = "B" OrElse quantity = "C" Then
                    'フォーカス
                    treeActiveControl("frmShz10PerFuhyo52")
                    focusControlName = "txtFhyo5_2Kingaku1"
                Else
                    'フォーカス
                    treeActiveControl("frmShz10PerFuhyo51")
                    focusControlName = "txtFhyo5_1Kingaku1"
                End If
                ShzUICommon.SetPanelScrollPosition(CurrentPage)
                UIUtil.FindControl(CurrentPage, String.Format("{0}{1}", focusControlName, quantity)).Focus()

                Return True
            End If
        End If

        Return False
    End Function


    ''' <summary>
    ''' 軽減売上割合の計算表の営業期間が対象期間の範囲外かどうかを判定します。
    ''' </summary>
    ''' <returns></returns>
    Private Function IsErrorT05x01xEigyoDate() As Boolean
        ' Only when KeigenTokurei5_1Kbn is set are the three business periods of T05x01x compared
        ' with its target period. The first one outside the range is reported, and its start-date
        ' editor is focused and marked; later periods are not checked.
        If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True Then
            With m_CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0)
                For i As Integer = 1 To 3
                    If IsErrorT05x01xEigyoDate2(.Item("FromTaishoKikan") _
                                                 , .Item("ToTaishoKikan") _
                                                 , .Item("FromEigyoDate" & i) _
                                                 , .Item("ToEigyoDate" & i)) = True Then
                        '期間入力エラーメッセージ表示
                        UIUtil.ShowMessage(UserContext, "Shz_Err_Eigyo_KazeiKikan")

                        treeActiveControl("frmShz10PerT05x01x")
                        ' The editor name carries the same index as the failing period, so period
                        ' 2 focuses txtFromEigyoDate2. The cast on the next line relies on that
                        ' editor now being the active control.
                        UIUtil.FindControl(CurrentPage, "txtFromEigyoDate" & i).Focus()
                        DirectCast(CurrentPage.ActiveControl, Framework.UI.JalnorexDateTimeEditor2).SetError()

                        ShzUICommon.SetPanelScrollPosition(CurrentPage)
                        Return True
                    End If

                Next

            End With
        End If
        Return False
    End Function

    ''' <summary>
    ''' Gives True only when all four values are present and the business period extends outside the
    ''' target period. A DBNull in any of the four means no error, so a half-entered period never
    ''' blocks closing.
    ''' </summary>
    Private Function IsErrorT05x01xEigyoDate2(ByVal fromTekiyoDate As Object _
                                              , ByVal toTekiyoDate As Object _
                                              , ByVal fromEigyoDate As Object _
                                              , ByVal toEigyoDate As Object) As Boolean
        If fromTekiyoDate Is DBNull.Value OrElse toTekiyoDate Is DBNull.Value OrElse _
            fromEigyoDate Is DBNull.Value OrElse toEigyoDate Is DBNull.Value Then
            Return False
        End If

        ' Equal boundaries are allowed. A business period starting one day before the target start
        ' is an error, and so is one ending one day after the target end; a period lying wholly
        ' inside is not. CDate throws if a value is not a date.
        If CDate(fromEigyoDate) < CDate(fromTekiyoDate) OrElse CDate(toTekiyoDate) < CDate(toEigyoDate) Then
            'エラー
            Return True
        End If

        Return False

    End Function

    '2012年度改正 対応不要
    Protected Function IsVR030HonsokuCloseCheck(ByVal isPreview As Boolean) As Boolean
        ' Close check for VR030 returns with the full calculation. The order is the same as in
        ' Is10PerHonsokuCloseCheck. The differences are the four excluded pages in the first rule,
        ' a rate taken from a table chosen by FuhyoYoshikiKbn, and amount groups that also depend
        ' on FuhyoYoshikiKbn.
        Dim errId As String

        Dim kojoCalcFlg As String = ShzUICommon.CheckVR030KazeiUriage(UserContext, m_CommonDS.ShzBaseData, m_CommonDS.Shz10PerShinkokushoIppan, m_CommonDS.ShzVR030Fhyo2_1Ippan, m_CommonDS.ShzVR030Fhyo2_3Ippan)
        ' CheckVR030KazeiUriage combines the base row, the 10Per return and the VR030 Fhyo2_1 and
        ' Fhyo2_3 tables. The check is skipped while any of the three VR030 schedule pages or the
        ' 10Per return page is showing.
        If Not kojoCalcFlg.Equals("0") AndAlso _
            Not TypeOf (CurrentPage) Is frmShzVR030Fuhyo21 AndAlso _
            Not TypeOf (CurrentPage) Is frmShzVR030Fuhyo22 AndAlso _
            Not TypeOf (CurrentPage) Is frmShzVR030Fuhyo23 AndAlso _
            Not TypeOf (CurrentPage) Is frmShz10PerShinkokushoIppan Then

            If kojoCalcFlg.Equals("1") Then
                errId = "Shz_Err_5OkuOver"
            ElseIf kojoCalcFlg.Equals("2") Then
                errId = "Shz_Err_95PerUnder"
            End If

            UIUtil.ShowMessage(UserContext, errId)
            treeActiveControl("frmShz10PerShinkokushoIppan")
            DirectCast(CurrentPage, frmShz10PerShinkokushoIppan).SetFocusZengakuKojo()
            Return True
        End If

        'ここから2012年度改正
        'V27改正（軽減税率制度）対応
        '軽減売上割合又は小売等軽減仕入割合が適用される課税期間のときに、
        '５％売上げ用特例の適用ができない
        Dim result As String = "0"
        Dim tekiyoKikanErrMsg As String
        Dim tekiyoKikanErrForm As String
        Dim tekiyoKikanFromDate As Object
        Dim tekiyoKikanToDate As Object
        ' Same three-rule loop as the 10Per full check, again compared against the taxable period
        ' of T_Shz10PerShinkokushoIppan.
        For i As Integer = 1 To 3
            If i = 1 Then
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = False Then
                    Continue For
                End If
                tekiyoKikanErrForm = "frmShz10PerT05x01x"
                tekiyoKikanErrMsg = "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)"
                tekiyoKikanFromDate = m_CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0).NFromTaishoKikan
                tekiyoKikanToDate = m_CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0).NToTaishoKikan
            ElseIf i = 2 Then
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn = False Then
                    Continue For
                End If
                tekiyoKikanErrForm = "frmShz10PerT05x02x"
                tekiyoKikanErrMsg = "課税資産の譲渡等の対価の額の計算表(小売等軽減仕入割合を使用する課税期間用)"
                tekiyoKikanFromDate = m_CommonDS.Shz10PerT05x02x.T_Shz10PerT05x02x(0).NFromTaishoKikan
                tekiyoKikanToDate = m_CommonDS.Shz10PerT05x02x.T_Shz10PerT05x02x(0).NToTaishoKikan
            ElseIf i = 3 Then
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn = False Then
                    Continue For
                End If
                tekiyoKikanErrForm = "frmShz10PerT05x03x"
                tekiyoKikanErrMsg = "課税仕入れ等の税額の計算表(小売等軽減売上割合を使用する課税期間用)"
                tekiyoKikanFromDate = m_CommonDS.Shz10PerT05x03x.T_Shz10PerT05x03x(0).NFromTaishoKikan
                tekiyoKikanToDate = m_CommonDS.Shz10PerT05x03x.T_Shz10PerT05x03x(0).NToTaishoKikan
            End If

            result = ShzUICommon.CheckTokureiTaishoKikan(i _
                                                                , m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).FromKazeiKikan _
                                                                , m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).ToKazeiKikan _
                                                                , tekiyoKikanFromDate _
                                                                , tekiyoKikanToDate)

            'エラー発生時
            If Not result.Equals("0") Then
                Exit For
            End If
        Next


        If Not result.Equals("0") Then

            UIUtil.ShowMessage(UserContext, "Shz_Err_Tokurei_TekiyoKikan", "Tokurei", tekiyoKikanErrMsg)
            treeActiveControl(tekiyoKikanErrForm)
            UIUtil.FindControl(CurrentPage, "txtFromTaishoKikan").Focus()
            DirectCast(CurrentPage.ActiveControl, Framework.UI.JalnorexDateTimeEditor2).SetError()

            ShzUICommon.SetPanelScrollPosition(CurrentPage)
            Return True
        End If

        If IsErrorT05x01xEigyoDate() = True Then
            Return True
        End If

        ' FuhyoYoshikiKbn "0" reads the rate from Fhyo2_3 and "1" from Fhyo2_1. Any other value
        ' leaves the rate at 0, so the 95% scan below is skipped entirely.
        Dim urinageRate As Decimal
        If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
            urinageRate = m_CommonDS.ShzVR030Fhyo2_3Ippan.T_ShzVR030Fhyo2_3Ippan(0).KazeiUriageRate
        ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
            urinageRate = m_CommonDS.ShzVR030Fhyo2_1Ippan.T_ShzVR030Fhyo2_1Ippan(0).KazeiUriageRate
        End If

        '課税売り上げエラーチェック
        If 95 <= urinageRate Then

            ' Like the 10Per lists, but with extra Fhyo1_3 and Fhyo2_3 groups using suffixes B and
            ' C. Each name again doubles as a column name and, with "txt", an editor name.
            Dim tokuKazeiArr1() As String = New String() {"Fhyo1_1Kingaku1_2X", "Fhyo1_1Kingaku1_2E", "Fhyo1_1Kingaku1_2F" _
                                                         , "Fhyo1_1Kingaku5_2X", "Fhyo1_1Kingaku5_2E", "Fhyo1_1Kingaku5_2F"}
            Dim tokuKazeiArr1_2() As String = New String() {"Fhyo1_2Kingaku1_2C", "Fhyo1_2Kingaku1_2X" _
                                                         , "Fhyo1_2Kingaku5_2C", "Fhyo1_2Kingaku5_2X"}
            Dim tokuKazeiArr1_3() As String = New String() {"Fhyo1_3Kingaku1_2B", "Fhyo1_3Kingaku1_2C" _
                                                         , "Fhyo1_3Kingaku5_2B", "Fhyo1_3Kingaku5_2C"}

            Dim tokuKazeiArr2() As String = New String() {"Fhyo2_1Kingaku11X", "Fhyo2_1Kingaku11E", "Fhyo2_1Kingaku11F" _
                                                         , "Fhyo2_1Kingaku12X", "Fhyo2_1Kingaku12E", "Fhyo2_1Kingaku12F"}
            Dim tokuKazeiArr2_2() As String = New String() {"Fhyo2_2Kingaku11C", "Fhyo2_2Kingaku11X" _
                                                         , "Fhyo2_2Kingaku12C", "Fhyo2_2Kingaku12X"}

            Dim tokuKazeiArr2_3() As String = New String() {"Fhyo2_3Kingaku11B", "Fhyo2_3Kingaku11C" _
                                                         , "Fhyo2_3Kingaku12B", "Fhyo2_3Kingaku12C"}

            Dim tokuKazeiArr3() As String = New String() {"Kingaku13_2", "Kingaku14_2"}
            Dim tokuKazeiArr4() As String = New String() {"Kingaku8", "Kingaku9", "Kingaku10", "Kingaku19"}
            Dim result2 As Boolean = False
            ' For "0", only the Fhyo1_3 and Fhyo2_3 groups are scanned. For "1", the four groups
            ' Fhyo1_1, Fhyo1_2, Fhyo2_1 and Fhyo2_2 are scanned, taking Fhyo1_x from the 10Per
            ' tables and Fhyo2_x from the VR030 tables. T05x03x and Kazeihyojun follow in both
            ' cases.
            With m_CommonDS
                '一般課税則課税。2008/9/10
                If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                    '付表１の３
                    If result2 = False Then
                        For Each columnName As String In tokuKazeiArr1_3
                            'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                            If CDec(NullReplace.NDec(.ShzVR030Fhyo1_3Ippan.T_ShzVR030Fhyo1_3Ippan(0)(columnName))) <> 0 Then
                                result2 = True
                                Exit For
                            End If
                        Next
                    End If
                    '付表２の３
                    If result2 = False Then
                        For Each columnName As String In tokuKazeiArr2_3
                            'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                            If CDec(NullReplace.NDec(.ShzVR030Fhyo2_3Ippan.T_ShzVR030Fhyo2_3Ippan(0)(columnName))) <> 0 Then
                                result2 = True
                                Exit For
                            End If
                        Next
                    End If
                ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                    '付表１の１
                    For Each columnName As String In tokuKazeiArr1
                        'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                        If CDec(NullReplace.NDec(.Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0)(columnName))) <> 0 Then
                            result2 = True
                            Exit For
                        End If
                    Next
                    '付表１の２
                    If result2 = False Then
                        For Each columnName As String In tokuKazeiArr1_2
                            'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                            If CDec(NullReplace.NDec(.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)(columnName))) <> 0 Then
                                result2 = True
                                Exit For
                            End If
                        Next
                    End If

                    '付表２の１
                    If result2 = False Then
                        For Each columnName As String In tokuKazeiArr2
                            'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                            If CDec(NullReplace.NDec(.ShzVR030Fhyo2_1Ippan.T_ShzVR030Fhyo2_1Ippan(0)(columnName))) <> 0 Then
                                result2 = True
                                Exit For
                            End If
                        Next
                    End If

                    '付表２の２
                    If result2 = False Then
                        For Each columnName As String In tokuKazeiArr2_2
                            'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                            If CDec(NullReplace.NDec(.ShzVR030Fhyo2_2Ippan.T_ShzVR030Fhyo2_2Ippan(0)(columnName))) <> 0 Then
                                result2 = True
                                Exit For
                            End If
                        Next
                    End If
                End If

                If result2 = False Then
                    '小売等消費税割合を使用する場合の税率の計算表
                    If .ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn = True Then
                        For Each columnName As String In tokuKazeiArr3
                            'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                            If CDec(NullReplace.NDec(.Shz10PerT05x03x.T_Shz10PerT05x03x(0)(columnName))) <> 0 Then
                                result2 = True
                                Exit For
                            End If
                        Next
                    End If
                End If

                If result2 = False Then
                    '課税標準額に対する消費税額（第４種経過）再計算の特例
                    For Each columnName As String In tokuKazeiArr4
                        'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                        If CDec(NullReplace.NDec(.Shz10PerKazeihyojun.T_Shz10PerKazeihyojun(0)(columnName))) <> 0 Then
                            result2 = True
                            Exit For
                        End If
                    Next
                End If
            End With

            ' Same two-step confirmation as the 10Per check. Zeroing follows the FuhyoYoshikiKbn
            ' branch used for scanning, while T05x03x and Kazeihyojun are always zeroed.
            If result2 Then
                If UIUtil.ShowMessage(UserContext, "Shz_Con_NotApplicableTokuKazei") = Windows.Forms.DialogResult.Yes Then
                    If UIUtil.ShowMessage(UserContext, "Shz_Con_NotApplicableTokuKazei2") = Windows.Forms.DialogResult.Yes Then
                        With m_CommonDS

                            '一般課税則課税。2008/9/10
                            If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                                For Each columnName As String In tokuKazeiArr1_3
                                    'データを削除して良ければ、データを０にする。(該当データ)
                                    .ShzVR030Fhyo1_3Ippan.T_ShzVR030Fhyo1_3Ippan(0)(columnName) = 0D
                                Next
                                For Each columnName As String In tokuKazeiArr2_3
                                    'データを削除して良ければ、データを０にする。(該当データ)
                                    .ShzVR030Fhyo2_3Ippan.T_ShzVR030Fhyo2_3Ippan(0)(columnName) = 0D
                                Next
                            ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                                For Each columnName As String In tokuKazeiArr1
                                    'データを削除して良ければ、データを０にする。(該当データ)
                                    .Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0)(columnName) = 0D
                                Next
                                For Each columnName As String In tokuKazeiArr1_2
                                    'データを削除して良ければ、データを０にする。(該当データ)
                                    .Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)(columnName) = 0D
                                Next
                                For Each columnName As String In tokuKazeiArr2
                                    'データを削除して良ければ、データを０にする。(該当データ)
                                    .ShzVR030Fhyo2_1Ippan.T_ShzVR030Fhyo2_1Ippan(0)(columnName) = 0D
                                Next
                                For Each columnName As String In tokuKazeiArr2_2
                                    'データを削除して良ければ、データを０にする。(該当データ)
                                    .ShzVR030Fhyo2_2Ippan.T_ShzVR030Fhyo2_2Ippan(0)(columnName) = 0D
                                Next
                            End If
                            For Each columnName As String In tokuKazeiArr3
                                'データを削除して良ければ、データを０にする。(該当データ)
                                .Shz10PerT05x03x.T_Shz10PerT05x03x(0)(columnName) = 0D
                            Next
                            For Each columnName As String In tokuKazeiArr4
                                'データを削除して良ければ、データを０にする。(該当データ)
                                .Shz10PerKazeihyojun.T_Shz10PerKazeihyojun(0)(columnName) = 0D
                            Next
                        End With
                        'データをクリアする
                        For Each form2 As Control In pnlBaseApp.Controls
                            ' Editors are cleared by page type for every page present in
                            ' pnlBaseApp. This part does not consult FuhyoYoshikiKbn, so any
                            ' matching page has the editors of its group cleared.
                            If TypeOf (form2) Is frmShzTreePageBase Then
                                With DirectCast(form2, frmShzTreePageBase)
                                    If TypeOf form2 Is frmShz10PerFuhyo11 Then
                                        For Each columnName As String In tokuKazeiArr1
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    ElseIf TypeOf form2 Is frmShz10PerFuhyo12 Then
                                        For Each columnName As String In tokuKazeiArr1_2
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    ElseIf TypeOf form2 Is frmShzVR030Fuhyo13 Then
                                        For Each columnName As String In tokuKazeiArr1_3
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    ElseIf TypeOf form2 Is frmShzVR030Fuhyo21 Then
                                        For Each columnName As String In tokuKazeiArr2
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    ElseIf TypeOf form2 Is frmShzVR030Fuhyo22 Then
                                        For Each columnName As String In tokuKazeiArr2_2
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    ElseIf TypeOf form2 Is frmShzVR030Fuhyo23 Then
                                        For Each columnName As String In tokuKazeiArr2_3
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    ElseIf TypeOf form2 Is frmShz10PerT05x03x Then
                                        For Each columnName As String In tokuKazeiArr3
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    ElseIf TypeOf form2 Is frmShz10PerKazeihyojun Then
                                        For Each columnName As String In tokuKazeiArr4
                                            DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                        Next
                                    End If
                                End With
                            End If
                        Next

                    End If
                Else
                    '課税取引金額の取消をしない場合は、「事業者免税点制度及び簡易課税制度の不適用届出書」欄の先頭バインダにフォーカスを設定する
                    If TypeOf (CurrentPage) Is frmShz10PerShinkokushoIppan Then
                        UIUtil.FindControl(CurrentPage, "txtRangaiUpper1").Focus()
                    Else
                        GetFirstControl(CurrentPage).Focus()
                    End If
                    ShzUICommon.SetPanelScrollPosition(CurrentPage)
                    Return True
                End If
            End If
        End If


        'ここまで2012年度改正

        Dim isShowMessage As Boolean

        '軽減・特例の各適用税額を超える場合のメッセージ制御(本則課税)

        'P10 1.(2) 課税売上高
        isShowMessage = False
        Dim gw As New ShzCommonLogicGW
        ' Same threshold step as the 10Per full check: rule "1", with the 10Per return's
        ' base-period sales multiplied by 1000, and all three flags cleared on Yes.
        isShowMessage = gw.CheckKeigenTokurei(Me.UserContext _
                                              , "1" _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn _
                                              , m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).KijunkikanKazeiuriage * 1000)

        If isShowMessage = True AndAlso isPreview = False Then
            If UIUtil.ShowBigMessage(UserContext, "Shz_Con_Tokurei_K_UriageOver") = Windows.Forms.DialogResult.Yes Then
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True Then
                    m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = False
                End If
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn = True Then
                    m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn = False
                End If
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn = True Then
                    m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn = False
                End If
            Else
                treeActiveControl("frmShz10PerShinkokushoIppan")
                UIUtil.FindControl(CurrentPage, "txtKijunkikanKazeiuriage").Focus()
                Return True
            End If
        End If
        'ここまで2012年度改正


    End Function

    '2012年度改正 対応不要
    Protected Function IsVR030KaniCloseCheck(ByVal isPreview As Boolean) As Boolean

        ' Close check for VR030 simplified returns. It mirrors Is10PerKaniCloseCheck, but the
        ' input check delegates to CheckVR30ShohizeigakuInput, which picks its tables by
        ' FuhyoYoshikiKbn.
        If m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = True Then
            'チェック新方法のチェックを追加
            If CheckVR30ShohizeigakuInput() Then
                Return True
            End If
        End If


        'ここから2012年度改正
        'V27改正（軽減税率制度）対応
        '軽減売上割合が適用される課税期間のときに、
        '５％売上げ用特例の適用ができない
        If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True Then
            ' Rule 1 only, comparing the 10Per simplified return's taxable period with T05x01x's
            ' target period.
            If ShzUICommon.CheckTokureiTaishoKikan(1 _
                                                   , m_CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).FromKazeiKikan _
                                                   , m_CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).ToKazeiKikan _
                                                   , m_CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0).NFromTaishoKikan _
                                                   , m_CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0).NToTaishoKikan).Equals("0") = False Then
                UIUtil.ShowMessage(UserContext, "Shz_Err_Tokurei_TekiyoKikan", "Tokurei", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)")
                treeActiveControl("frmShz10PerT05x01x")
                UIUtil.FindControl(CurrentPage, "txtFromTaishoKikan").Focus()
                DirectCast(CurrentPage.ActiveControl, Framework.UI.JalnorexDateTimeEditor2).SetError()

                ShzUICommon.SetPanelScrollPosition(CurrentPage)
                Return True
            End If
        End If

        If IsErrorT05x01xEigyoDate() = True Then
            Return True
        End If

        Dim isShowMessage As Boolean = False

        'ここから2013年度改正
        Dim gw As New ShzCommonLogicGW
        ' Rule "2" with the unscaled KaniKingaku16 from the 10Per simplified return. Yes clears
        ' only KeigenTokurei5_1Kbn.
        isShowMessage = gw.CheckKeigenTokurei(Me.UserContext _
                                              , "2" _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn _
                                              , m_CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).KaniKingaku16)

        If isShowMessage = True AndAlso isPreview = False Then
            If UIUtil.ShowBigMessage(UserContext, "Shz_Con_Tokurei_K_UriageOver") = DialogResult.Yes Then
                m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = False
            Else
                treeActiveControl("frmShz10PerShinkokushoKani")
                UIUtil.FindControl(CurrentPage, "txtKaniKingaku16").Focus()
                Return True
            End If
        End If
        'ここまで2013年度改正

    End Function

    '2012年度改正 対応不要
    Private Function CheckVR30ShohizeigakuInput() As Boolean

        '5_2付表（決算に基づく場合）,5_1付表（一般用）の入力データチェック　新規追加
        Dim focusControlName As String
        Dim quantity As String = String.Empty 'エラーの数量
        Dim hessoSuryoB As Decimal = 0 '控除過大調整税額へセットする金額
        Dim errorKbn As String = String.Empty
        Dim errorKbnW As String = String.Empty

        ' FuhyoYoshikiKbn "0" scans only Fhyo5_3Kani with suffixes A and B. "1" behaves exactly
        ' like CheckShohizeigakuInput. Any other value scans nothing and returns False.
        If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then                '一般用の場合
            If quantity = String.Empty Then
                With m_CommonDS.ShzVR030Fhyo5_3Kani.T_ShzVR030Fhyo5_3Kani(0)
                    ' The rule is the same as in CheckShohizeigakuInput: rows 1 to 3 all zero
                    ' while a row from 6 to 19 is nonzero. Example: Fhyo5_3Kingaku1A to 3A zero
                    ' and Fhyo5_3Kingaku7A nonzero give quantity "A".
                    For Each suryoKbn As String In New String() {"A", "B"}
                        If NullReplace.NDec(.Item(String.Format("Fhyo5_3Kingaku1{0}", suryoKbn))) = 0 _
                            AndAlso NullReplace.NDec(.Item(String.Format("Fhyo5_3Kingaku2{0}", suryoKbn))) = 0 _
                            AndAlso NullReplace.NDec(.Item(String.Format("Fhyo5_3Kingaku3{0}", suryoKbn))) = 0 Then
                            For i As Integer = 6 To 19
                                If NullReplace.NDec(.Item(String.Format("Fhyo5_3Kingaku{0}{1}", i, suryoKbn))) <> 0 Then
                                    errorKbn = "付表５－３"
                                    errorKbnW = StrConv(suryoKbn, VbStrConv.Wide, 0)
                                    quantity = suryoKbn
                                    Exit For
                                End If
                            Next
                        End If
                        If quantity <> String.Empty Then
                            Exit For
                        End If
                    Next
                End With
            End If
        ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then '一般用（現行）の場合
            With m_CommonDS.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)
                For Each suryoKbn As String In New String() {"A", "B", "C"}
                    If NullReplace.NDec(.Item(String.Format("Fhyo5_2Kingaku1{0}", suryoKbn))) = 0 _
                        AndAlso NullReplace.NDec(.Item(String.Format("Fhyo5_2Kingaku2{0}", suryoKbn))) = 0 _
                        AndAlso NullReplace.NDec(.Item(String.Format("Fhyo5_2Kingaku3{0}", suryoKbn))) = 0 Then
                        For i As Integer = 6 To 19
                            If NullReplace.NDec(.Item(String.Format("Fhyo5_2Kingaku{0}{1}", i, suryoKbn))) <> 0 Then
                                errorKbn = "付表５－２"
                                errorKbnW = StrConv(suryoKbn, VbStrConv.Wide, 0)
                                quantity = suryoKbn
                                Exit For
                            End If
                        Next
                    End If
                    If quantity <> String.Empty Then
                        Exit For
                    End If
                Next
            End With

            If quantity = String.Empty Then
                With m_CommonDS.Shz10PerFhyo5_1Kani.T_Shz10PerFhyo5_1Kani(0)
                    For Each suryoKbn As String In New String() {"D", "E"}
                        If NullReplace.NDec(.Item(String.Format("Fhyo5_1Kingaku1{0}", suryoKbn))) = 0 _
                            AndAlso NullReplace.NDec(.Item(String.Format("Fhyo5_1Kingaku2{0}", suryoKbn))) = 0 _
                            AndAlso NullReplace.NDec(.Item(String.Format("Fhyo5_1Kingaku3{0}", suryoKbn))) = 0 Then
                            For i As Integer = 6 To 19
                                If NullReplace.NDec(.Item(String.Format("Fhyo5_1Kingaku{0}{1}", i, suryoKbn))) <> 0 Then
                                    errorKbn = "付表５－１"
                                    errorKbnW = StrConv(suryoKbn, VbStrConv.Wide, 0)
                                    quantity = suryoKbn
                                    Exit For
                                End If
                            Next
                        End If
                        If quantity <> String.Empty Then
                            Exit For
                        End If
                    Next
                End With
            End If
        End If

        If quantity <> String.Empty Then
            If UIUtil.ShowMessage(UserContext, "Shz_Con_Fuhyo5_4RanZeroErr", "Fuhyo", errorKbn, "Kbn", errorKbnW) = DialogResult.Yes Then
                ' For "0" a hit can only be A or B, so the Fhyo5_3 page is chosen and, for
                ' quantity "A", txtFhyo5_3Kingaku1A gets the focus.
                If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then '一般用の場合
                    If quantity = "A" OrElse quantity = "B" Then
                        'フォーカス
                        treeActiveControl("frmShzVR030Fuhyo53")
                        focusControlName = "txtFhyo5_3Kingaku1"
                    End If

                ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then '一般用（現行）の場合
                    If quantity = "A" OrElse quantity = "B" OrElse quantity = "C" Then
                        'フォーカス
                        treeActiveControl("frmShz10PerFuhyo52")
                        focusControlName = "txtFhyo5_2Kingaku1"
                    Else
                        'フォーカス
                        treeActiveControl("frmShz10PerFuhyo51")
                        focusControlName = "txtFhyo5_1Kingaku1"
                    End If
                End If
                ShzUICommon.SetPanelScrollPosition(CurrentPage)
                UIUtil.FindControl(CurrentPage, String.Format("{0}{1}", focusControlName, quantity)).Focus()

                Return True
            End If
        End If

        Return False
    End Function

    '2012年度改正 対応不要
    Protected Function IsVR051HonsokuCloseCheck(ByVal isPreview As Boolean) As Boolean
        Dim errId As String


        ' Close check for VR051 returns with the full calculation. When NiwaritokureiKbn is True,
        ' both the purchase-tax flag rule and the 95% amount scan are skipped. The period checks
        ' and the threshold step still run.
        If m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn = False Then


            Dim kojoCalcFlg As String = ShzUICommon.CheckVR051KazeiUriage(UserContext, m_CommonDS.ShzBaseData, m_CommonDS.ShzVR051ShinkokushoIppan, m_CommonDS.ShzVR051Fhyo2_1Ippan, m_CommonDS.ShzVR051Fhyo2_3Ippan)
            If Not kojoCalcFlg.Equals("0") AndAlso _
                Not TypeOf (CurrentPage) Is frmShzVR051Fuhyo21 AndAlso _
                Not TypeOf (CurrentPage) Is frmShzVR051Fuhyo22 AndAlso _
                Not TypeOf (CurrentPage) Is frmShzVR051Fuhyo23 AndAlso _
                Not TypeOf (CurrentPage) Is frmShzVR051ShinkokushoIppan Then

                If kojoCalcFlg.Equals("1") Then
                    errId = "Shz_Err_5OkuOver"
                ElseIf kojoCalcFlg.Equals("2") Then
                    errId = "Shz_Err_95PerUnder"
                End If

                UIUtil.ShowMessage(UserContext, errId)
                treeActiveControl("frmShzVR051ShinkokushoIppan")
                DirectCast(CurrentPage, frmShzVR051ShinkokushoIppan).SetFocusZengakuKojo()
                Return True
            End If

        End If

        'ここから2012年度改正
        'V27改正（軽減税率制度）対応
        '軽減売上割合又は小売等軽減仕入割合が適用される課税期間のときに、
        '５％売上げ用特例の適用ができない
        Dim result As String = "0"
        Dim tekiyoKikanErrMsg As String
        Dim tekiyoKikanErrForm As String
        Dim tekiyoKikanFromDate As Object
        Dim tekiyoKikanToDate As Object
        ' Only two rules are looped here; T05x03x is not period-checked for VR051. The dates are
        ' compared with the VR051 return's taxable period.
        For i As Integer = 1 To 2
            If i = 1 Then
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = False Then
                    Continue For
                End If
                tekiyoKikanErrForm = "frmShz10PerT05x01x"
                tekiyoKikanErrMsg = "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)"
                tekiyoKikanFromDate = m_CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0).NFromTaishoKikan
                tekiyoKikanToDate = m_CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0).NToTaishoKikan
            ElseIf i = 2 Then
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn = False Then
                    Continue For
                End If
                tekiyoKikanErrForm = "frmShz10PerT05x02x"
                tekiyoKikanErrMsg = "課税資産の譲渡等の対価の額の計算表(小売等軽減仕入割合を使用する課税期間用)"
                tekiyoKikanFromDate = m_CommonDS.Shz10PerT05x02x.T_Shz10PerT05x02x(0).NFromTaishoKikan
                tekiyoKikanToDate = m_CommonDS.Shz10PerT05x02x.T_Shz10PerT05x02x(0).NToTaishoKikan
            End If

            result = ShzUICommon.CheckTokureiTaishoKikan(i _
                                                                , m_CommonDS.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).FromKazeiKikan _
                                                                , m_CommonDS.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).ToKazeiKikan _
                                                                , tekiyoKikanFromDate _
                                                                , tekiyoKikanToDate)

            'エラー発生時
            If Not result.Equals("0") Then
                Exit For
            End If
        Next


        If Not result.Equals("0") Then

            UIUtil.ShowMessage(UserContext, "Shz_Err_Tokurei_TekiyoKikan", "Tokurei", tekiyoKikanErrMsg)
            treeActiveControl(tekiyoKikanErrForm)
            UIUtil.FindControl(CurrentPage, "txtFromTaishoKikan").Focus()
            DirectCast(CurrentPage.ActiveControl, Framework.UI.JalnorexDateTimeEditor2).SetError()

            ShzUICommon.SetPanelScrollPosition(CurrentPage)
            Return True
        End If

        If IsErrorT05x01xEigyoDate() = True Then
            Return True
        End If

        ' Same gate as above: the rate-based scan runs only when NiwaritokureiKbn is False. The
        ' rate comes from VR051 Fhyo2_3 for "0" and Fhyo2_1 for "1"; any other value gives 0,
        ' which skips the scan.
        If m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn = False Then

            Dim urinageRate As Decimal
            If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                urinageRate = m_CommonDS.ShzVR051Fhyo2_3Ippan.T_ShzVR051Fhyo2_3Ippan(0).KazeiUriageRate
            ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                urinageRate = m_CommonDS.ShzVR051Fhyo2_1Ippan.T_ShzVR051Fhyo2_1Ippan(0).KazeiUriageRate
            End If

            '課税売り上げエラーチェック
            If 95 <= urinageRate Then

                Dim tokuKazeiArr1() As String = New String() {"Fhyo1_1Kingaku1_2X", "Fhyo1_1Kingaku1_2E", "Fhyo1_1Kingaku1_2F" _
                                                             , "Fhyo1_1Kingaku5_2X", "Fhyo1_1Kingaku5_2E", "Fhyo1_1Kingaku5_2F"}
                Dim tokuKazeiArr1_2() As String = New String() {"Fhyo1_2Kingaku1_2C", "Fhyo1_2Kingaku1_2X" _
                                                             , "Fhyo1_2Kingaku5_2C", "Fhyo1_2Kingaku5_2X"}
                Dim tokuKazeiArr1_3() As String = New String() {"Fhyo1_3Kingaku1_2B", "Fhyo1_3Kingaku1_2C" _
                                                             , "Fhyo1_3Kingaku5_2B", "Fhyo1_3Kingaku5_2C"}
                ' The Fhyo2 groups use items 13 and 14 instead of the 11 and 12 in the VR030
                ' lists. There is no T05x03x group, so only Kazeihyojun follows the schedule
                ' groups.
                Dim tokuKazeiArr2() As String = New String() {"Fhyo2_1Kingaku13X", "Fhyo2_1Kingaku13E", "Fhyo2_1Kingaku13F" _
                                                             , "Fhyo2_1Kingaku14X", "Fhyo2_1Kingaku14E", "Fhyo2_1Kingaku14F"}
                Dim tokuKazeiArr2_2() As String = New String() {"Fhyo2_2Kingaku13C", "Fhyo2_2Kingaku13X" _
                                                             , "Fhyo2_2Kingaku14C", "Fhyo2_2Kingaku14X"}
                Dim tokuKazeiArr2_3() As String = New String() {"Fhyo2_3Kingaku13B", "Fhyo2_3Kingaku13C" _
                                                             , "Fhyo2_3Kingaku14B", "Fhyo2_3Kingaku14C"}
                Dim tokuKazeiArr4() As String = New String() {"Kingaku8", "Kingaku9", "Kingaku10", "Kingaku19"}

                Dim result2 As Boolean = False
                With m_CommonDS
                    '一般課税則課税。2008/9/10
                    If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                        '付表１の３
                        If result2 = False Then
                            ' The Fhyo1_3 group is read from the VR030 Fhyo1_3 table, while the
                            ' Fhyo2_3 group is read from the VR051 table. Zeroing and the editor
                            ' search below use the same sources.
                            For Each columnName As String In tokuKazeiArr1_3
                                'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                                If CDec(NullReplace.NDec(.ShzVR030Fhyo1_3Ippan.T_ShzVR030Fhyo1_3Ippan(0)(columnName))) <> 0 Then
                                    result2 = True
                                    Exit For
                                End If
                            Next
                        End If
                        '付表２の３
                        If result2 = False Then
                            For Each columnName As String In tokuKazeiArr2_3
                                'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                                If CDec(NullReplace.NDec(.ShzVR051Fhyo2_3Ippan.T_ShzVR051Fhyo2_3Ippan(0)(columnName))) <> 0 Then
                                    result2 = True
                                    Exit For
                                End If
                            Next
                        End If

                    ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                        '付表１の１
                        For Each columnName As String In tokuKazeiArr1
                            'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                            If CDec(NullReplace.NDec(.Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0)(columnName))) <> 0 Then
                                result2 = True
                                Exit For
                            End If
                        Next
                        '付表１の２
                        If result2 = False Then
                            For Each columnName As String In tokuKazeiArr1_2
                                'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                                If CDec(NullReplace.NDec(.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)(columnName))) <> 0 Then
                                    result2 = True
                                    Exit For
                                End If
                            Next
                        End If

                        '付表２の１
                        If result2 = False Then
                            For Each columnName As String In tokuKazeiArr2
                                'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                                If CDec(NullReplace.NDec(.ShzVR051Fhyo2_1Ippan.T_ShzVR051Fhyo2_1Ippan(0)(columnName))) <> 0 Then
                                    result2 = True
                                    Exit For
                                End If
                            Next
                        End If

                        '付表２の２
                        If result2 = False Then
                            For Each columnName As String In tokuKazeiArr2_2
                                'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                                If CDec(NullReplace.NDec(.ShzVR051Fhyo2_2Ippan.T_ShzVR051Fhyo2_2Ippan(0)(columnName))) <> 0 Then
                                    result2 = True
                                    Exit For
                                End If
                            Next
                        End If

                    End If
                    If result2 = False Then
                        '課税標準額に対する消費税額（第４種経過）再計算の特例
                        For Each columnName As String In tokuKazeiArr4
                            'データが入力されていれば課税売上割合が95%以上のデータは入力出来ないメッセージを表示する。
                            If CDec(NullReplace.NDec(.Shz10PerKazeihyojun.T_Shz10PerKazeihyojun(0)(columnName))) <> 0 Then
                                result2 = True
                                Exit For
                            End If
                        Next
                    End If
                End With

                If result2 Then
                    ' The answer is kept in a variable, but the flow matches the other checks: Yes
                    ' twice zeroes and clears, Yes then No changes nothing and continues, and No
                    ' first moves focus and returns True.
                    Dim answer As DialogResult = UIUtil.ShowMessage(UserContext, "Shz_Con_NotApplicableTokuKazei")
                    If answer = Windows.Forms.DialogResult.Yes Then
                        answer = UIUtil.ShowMessage(UserContext, "Shz_Con_NotApplicableTokuKazei2")
                        If answer = Windows.Forms.DialogResult.Yes Then
                            With m_CommonDS
                                '一般課税則課税。2008/9/10
                                If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                                    For Each columnName As String In tokuKazeiArr1_3
                                        'データを削除して良ければ、データを０にする。(該当データ)
                                        .ShzVR030Fhyo1_3Ippan.T_ShzVR030Fhyo1_3Ippan(0)(columnName) = 0D
                                    Next
                                    For Each columnName As String In tokuKazeiArr2_3
                                        'データを削除して良ければ、データを０にする。(該当データ)
                                        .ShzVR051Fhyo2_3Ippan.T_ShzVR051Fhyo2_3Ippan(0)(columnName) = 0D
                                    Next
                                ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                                    For Each columnName As String In tokuKazeiArr1
                                        'データを削除して良ければ、データを０にする。(該当データ)
                                        .Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0)(columnName) = 0D
                                    Next
                                    For Each columnName As String In tokuKazeiArr1_2
                                        'データを削除して良ければ、データを０にする。(該当データ)
                                        .Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)(columnName) = 0D
                                    Next
                                    For Each columnName As String In tokuKazeiArr2
                                        'データを削除して良ければ、データを０にする。(該当データ)
                                        .ShzVR051Fhyo2_1Ippan.T_ShzVR051Fhyo2_1Ippan(0)(columnName) = 0D
                                    Next
                                    For Each columnName As String In tokuKazeiArr2_2
                                        'データを削除して良ければ、データを０にする。(該当データ)
                                        .ShzVR051Fhyo2_2Ippan.T_ShzVR051Fhyo2_2Ippan(0)(columnName) = 0D
                                    Next
                                End If
                                For Each columnName As String In tokuKazeiArr4
                                    'データを削除して良ければ、データを０にする。(該当データ)
                                    .Shz10PerKazeihyojun.T_Shz10PerKazeihyojun(0)(columnName) = 0D
                                Next
                            End With

                            'データをクリアする
                            For Each form2 As Control In pnlBaseApp.Controls
                                If TypeOf (form2) Is frmShzTreePageBase Then
                                    With DirectCast(form2, frmShzTreePageBase)
                                        If TypeOf form2 Is frmShz10PerFuhyo11 Then
                                            For Each columnName As String In tokuKazeiArr1
                                                DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                            Next
                                        ElseIf TypeOf form2 Is frmShz10PerFuhyo12 Then
                                            For Each columnName As String In tokuKazeiArr1_2
                                                DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                            Next
                                        ElseIf TypeOf form2 Is frmShzVR030Fuhyo13 Then
                                            For Each columnName As String In tokuKazeiArr1_3
                                                DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                            Next
                                        ElseIf TypeOf form2 Is frmShzVR051Fuhyo21 Then
                                            For Each columnName As String In tokuKazeiArr2
                                                DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                            Next
                                        ElseIf TypeOf form2 Is frmShzVR051Fuhyo22 Then
                                            For Each columnName As String In tokuKazeiArr2_2
                                                DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                            Next
                                        ElseIf TypeOf form2 Is frmShzVR051Fuhyo23 Then
                                            For Each columnName As String In tokuKazeiArr2_3
                                                DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                            Next
                                        ElseIf TypeOf form2 Is frmShz10PerKazeihyojun Then
                                            For Each columnName As String In tokuKazeiArr4
                                                DirectCast(.Controls.Find(String.Format("txt{0}", columnName), True)(0), Framework.UI.JalnorexNumericEditor).Clear()
                                            Next
                                        End If
                                    End With
                                End If
                            Next
                        End If
                    Else
                        '課税取引金額の取消をしない場合は、「事業者免税点制度及び簡易課税制度の不適用届出書」欄の先頭バインダにフォーカスを設定する
                        If TypeOf (CurrentPage) Is frmShzVR051ShinkokushoIppan Then
                            UIUtil.FindControl(CurrentPage, "txtRangaiUpper1").Focus()
                        Else
                            GetFirstControl(CurrentPage).Focus()
                        End If
                        ShzUICommon.SetPanelScrollPosition(CurrentPage)
                        Return True
                    End If
                End If
            End If

        End If


        'ここまで2012年度改正

        Dim isShowMessage As Boolean

        '軽減・特例の各適用税額を超える場合のメッセージ制御(本則課税)

        'P10 1.(2) 課税売上高
        isShowMessage = False
        Dim gw As New ShzCommonLogicGW
        ' The threshold step runs whatever NiwaritokureiKbn says. It uses rule "1" with the VR051
        ' base-period sales multiplied by 1000, and clears all three flags on Yes.
        isShowMessage = gw.CheckKeigenTokurei(Me.UserContext _
                                              , "1" _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn _
                                              , m_CommonDS.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).KijunkikanKazeiuriage * 1000)

        If isShowMessage = True AndAlso isPreview = False Then
            If UIUtil.ShowBigMessage(UserContext, "Shz_Con_Tokurei_K_UriageOver") = Windows.Forms.DialogResult.Yes Then
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True Then
                    m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = False
                End If
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn = True Then
                    m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn = False
                End If
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn = True Then
                    m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn = False
                End If
            Else
                treeActiveControl("frmShzVR051ShinkokushoIppan")
                UIUtil.FindControl(CurrentPage, "txtKijunkikanKazeiuriage").Focus()
                Return True
            End If
        End If
        'ここまで2012年度改正
    End Function

    '2012年度改正 対応不要
    Protected Function IsVR051KaniCloseCheck(ByVal isPreview As Boolean) As Boolean


        ' The input check through CheckVR30ShohizeigakuInput runs only when NiwaritokureiKbn is
        ' False and JigyobunruiKbn is True. The period, business-date and threshold steps run in
        ' every case.
        If m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn = False Then

            If m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = True Then
                'チェック新方法のチェックを追加
                If CheckVR30ShohizeigakuInput() Then
                    Return True
                End If
            End If
        End If


        'ここから2012年度改正
        'V27改正（軽減税率制度）対応
        '軽減売上割合が適用される課税期間のときに、
        '５％売上げ用特例の適用ができない
        If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True Then
            ' Rule 1 only, comparing the VR051 simplified return's taxable period with T05x01x's
            ' target period.
            If ShzUICommon.CheckTokureiTaishoKikan(1 _
                                                   , m_CommonDS.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani(0).FromKazeiKikan _
                                                   , m_CommonDS.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani(0).ToKazeiKikan _
                                                   , m_CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0).NFromTaishoKikan _
                                                   , m_CommonDS.Shz10PerT05x01x.T_Shz10PerT05x01x(0).NToTaishoKikan).Equals("0") = False Then
                UIUtil.ShowMessage(UserContext, "Shz_Err_Tokurei_TekiyoKikan", "Tokurei", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)")
                treeActiveControl("frmShz10PerT05x01x")
                UIUtil.FindControl(CurrentPage, "txtFromTaishoKikan").Focus()
                DirectCast(CurrentPage.ActiveControl, Framework.UI.JalnorexDateTimeEditor2).SetError()

                ShzUICommon.SetPanelScrollPosition(CurrentPage)
                Return True
            End If
        End If

        If IsErrorT05x01xEigyoDate() = True Then
            Return True
        End If

        Dim isShowMessage As Boolean = False

        'ここから2013年度改正
        Dim gw As New ShzCommonLogicGW
        ' Rule "2" with the unscaled KaniKingaku16 from the VR051 simplified return. Yes clears
        ' only KeigenTokurei5_1Kbn.
        isShowMessage = gw.CheckKeigenTokurei(Me.UserContext _
                                              , "2" _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn _
                                              , m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn _
                                              , m_CommonDS.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani(0).KaniKingaku16)

        If isShowMessage = True AndAlso isPreview = False Then
            If UIUtil.ShowBigMessage(UserContext, "Shz_Con_Tokurei_K_UriageOver") = DialogResult.Yes Then
                m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = False
            Else
                treeActiveControl("frmShzVR051ShinkokushoKani")
                UIUtil.FindControl(CurrentPage, "txtKaniKingaku16").Focus()
                Return True
            End If
        End If
        'ここまで2013年度改正

    End Function



#End Region '"エラーチェック"

#Region "その他メソッド"

    ''' <summary>
    ''' 次フォーカを取得します
    ''' </summary>
    ''' <param name="targetControl"></param>
    ''' <returns></returns>
    Protected Function GetFirstControl(ByVal targetControl As Control) As Control
        ' Takes the control after targetControl in CurrentPage's forward tab order. When that
        ' control is disabled or not a tab stop, the method calls itself from there until it
        ' reaches one that is both. Started from CurrentPage itself, it returns the page's first
        ' usable control.
        Dim lastCtrl As Control = CurrentPage.GetNextControl(targetControl, True)
        If lastCtrl.Enabled = False OrElse lastCtrl.TabStop = False Then
            lastCtrl = GetFirstControl(lastCtrl)
        End If
        Return lastCtrl
    End Function

    ''' <summary>
    ''' 小規模用ー軽減　特例のセット
    ''' </summary>
    Protected Sub SetKaniKeigenTokurei()
        ' The only method here that tolerates a closed form: it does nothing once m_CommonDS has
        ' been released.
        If m_CommonDS Is Nothing Then
            Exit Sub
        End If
        ' Only when the client's KazeiKbn is "1" are KeigenTokurei5_2Kbn and 5_3Kbn cleared,
        ' leaving 5_1Kbn unchanged. Any other KazeiKbn leaves all three flags alone.
        If m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn = "1" Then
            Dim drShzBase As ShzBaseData.T_ShzBaseRow = m_CommonDS.ShzBaseData.T_ShzBase(0)

            drShzBase.KeigenTokurei5_2Kbn = False
            drShzBase.KeigenTokurei5_3Kbn = False

        End If

    End Sub

#End Region

#Region "内部関数"

    ''' <summary>
    ''' 閉じます。
    ''' </summary>
    Friend Shadows Sub Close()
        ' Shadows hides the base Close only for calls made through this type, so a call through a
        ' base-typed reference skips this wrapper. Exceptions from closing are shown here instead
        ' of reaching the caller.
        Try
            MyBase.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Friend Sub ExecAutoCalcAll()
        Try
            ' Each page that has a CommonDS gets SetData first and then ExecAutoCalc; pages
            ' without one are skipped. The first exception stops the loop, so the remaining pages
            ' are not recalculated, and an error message is shown.
            For Each ctrl As Control In pnlBaseApp.Controls
                If TypeOf (ctrl) Is frmShzTreePageBase Then
                    With DirectCast(ctrl, frmShzTreePageBase)
                        If .CommonDS IsNot Nothing Then
                            .SetData()
                            .ExecAutoCalc()
                        End If
                    End With
                End If
            Next
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub


#End Region

#Region "更正の請求及び課税売上割合95%以上時データ表示"
    ''' <summary>
    ''' 特定課税仕入を行った課税事業者の課税売上割合が95%以上の場合に該当データが入力済みかどうか
    ''' </summary>
    ''' <returns></returns>
    Private Function IsTokuKazeiShiireKazeiUriageRate95PerOver() As Boolean
        ' FuhyoYoshikiKbn "0" reads the rate from V272 Fhyo2 and "1" from V272 Fhyo2_2. Any other
        ' value keeps 0, which can never pass the 95 test.
        Dim urinageRate As Decimal = 0
        If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
            urinageRate = m_CommonDS.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0).KazeiUriageRate
        ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
            urinageRate = m_CommonDS.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0).KazeiUriageRate
        End If
        ' Both conditions are needed. A rate of 96.5 with TokuKazeiShiireKbn True gives True. A
        ' rate of 94.9, or TokuKazeiShiireKbn False at any rate, gives False.
        If 95 <= urinageRate AndAlso m_CommonDS.ShzBaseData.T_ShzBase(0).TokuKazeiShiireKbn Then
            Return True
        End If
        Return False
    End Function


#End Region

End Class
