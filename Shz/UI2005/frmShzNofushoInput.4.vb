' Two steps of the payment slip (納付書) input form that exchange data only through the shared
' dataset m_ResultDS. SetData copies the on-screen fields into the single T_ShzNofusho row,
' creating that row on first use, and saves beside several fields whether its control reports a
' manual overwrite. ExecAutoCalc picks a Kingaku26 amount from whichever return table matches the
' form style and taxation type, uses it as the principal tax unless the user overrode it, and adds
' the other amounts stored in the same row to get the total. ExecAutoCalc reads only the row, so
' edits in the text boxes reach the total only after SetData has written them.
Option Explicit On
Option Strict On
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNofushoData2005TableAdapters
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Library

Partial Public Class frmShzNofushoInput
    Inherits frmShzFormBase

    ''' <summary>
    ''' Writes the form's controls into the first T_ShzNofusho row. A text field whose control
    ''' DBValue is DBNull is set null through its typed Set...Null method; otherwise the control's
    ''' Text is stored. Amounts go through ShzNullReplace.NDec without a DBNull check.
    ''' </summary>
    Friend Overrides Sub SetData()
        Try
            Dim row As ShzNofushoData.T_ShzNofushoRow

            ' An empty table means no slip row exists yet, so a new row is keyed to the current
            ' office and client from UserContext and added before any field is set. Otherwise the
            ' first row is updated in place, so the form keeps a single slip row.
            If m_ResultDS.ShzNofushoData.T_ShzNofusho.Count <= 0 Then
                row = m_ResultDS.ShzNofushoData.T_ShzNofusho.NewT_ShzNofushoRow()
                row.JimushoID = Me.UserContext.JimushoID
                row.NaibuID = Me.UserContext.Komonsaki.NaibuID
                m_ResultDS.ShzNofushoData.T_ShzNofusho.AddT_ShzNofushoRow(row)
            Else
                row = m_ResultDS.ShzNofushoData.T_ShzNofusho.Item(0)
            End If

            '納付書番号
            If IsDBNull(Me.txtNofushoNo.DBValue) Then
                row.SetNofushoNumberNull()
            Else
                ' The DBValue only decides between null and a value; the value stored is the
                ' control's Text.
                row.NofushoNumber = Me.txtNofushoNo.Text
            End If
            '年税額表No.
            If IsDBNull(Me.txtZeimokuNo.DBValue) Then
                row.SetNofushoZeimokuNumberNull()
            Else
                row.NofushoZeimokuNumber = Me.txtZeimokuNo.Text
            End If
            '税目
            If IsDBNull(Me.txtZeimoku.DBValue) Then
                row.SetNofushoZeimokuNameNull()
            Else
                row.NofushoZeimokuName = Me.txtZeimoku.Text
            End If
            '重加算税額(地方団体の長が定める率に応じて計算した額)
            row.NofushoJukazeiKingaku = ShzNullReplace.NDec(Me.txtJukasanzei.Text, False)

            '重加算税額(地方団体の長が定める率に応じた額を除く)該当なし
            Select Case True
                ' Select Case True runs the first Case whose option button is checked and stores
                ' its code, "0" to "3" in button order. If no button is checked, the row keeps
                ' whatever code it already held.
                Case Me.optGaitoNashi.Checked
                    row.NofushoKasanzeiGaitoKbn = "0"
                Case Me.optFunofu.Checked
                    row.NofushoKasanzeiGaitoKbn = "1"
                Case Me.optMusinkoku.Checked
                    row.NofushoKasanzeiGaitoKbn = "2"
                Case Me.optKasyosinkoku.Checked
                    row.NofushoKasanzeiGaitoKbn = "3"
            End Select

            '加算税
            row.NofushoKasanzeiZeigaku = ShzNullReplace.NDec(Me.txtKasanzei.Text, False)
            '利子税額
            row.NofushoRishigaku = ShzNullReplace.NDec(Me.txtRisiZei.Text, False)
            '延滞税額
            row.NofushoEntaigaku = ShzNullReplace.NDec(Me.txtEntaizei.Text, False)
            '合計額
            row.NofushoGokeigaku = ShzNullReplace.NDec(Me.txtGokeigaku.Text, False)
            '期間（自）
            If IsDBNull(Me.txtJiNengappi.DBValue) Then
                row.SetNofushoFromNokiNull()
            Else
                ' DBValue is cast straight to Date under Option Strict, so whenever it is not
                ' DBNull the control must return a Date or the cast throws.
                row.NofushoFromNoki = CType(Me.txtJiNengappi.DBValue, Date)
            End If
            '期間（至）
            If IsDBNull(Me.txtItaruNengappi.DBValue) Then
                row.SetNofushoToNokiNull()
            Else
                row.NofushoToNoki = CType(Me.txtItaruNengappi.DBValue, Date)
            End If
            '申告区分
            Select Case True
                ' Same pattern for the return type: the first checked button gives a code from "0"
                ' to "7" in button order, and with none checked the old code stays.
                Case Me.optYotei1.Checked
                    row.NofushoShinkokuKbn = "0"
                Case Me.optYotei2.Checked
                    row.NofushoShinkokuKbn = "1"
                Case Me.optTyukan.Checked
                    row.NofushoShinkokuKbn = "2"
                Case Me.optKakutei.Checked
                    row.NofushoShinkokuKbn = "3"
                Case Me.optSyusei.Checked
                    row.NofushoShinkokuKbn = "4"
                Case Me.optKosei.Checked
                    row.NofushoShinkokuKbn = "5"
                Case Me.optKettei.Checked
                    row.NofushoShinkokuKbn = "6"
                Case Me.optSonota.Checked
                    row.NofushoShinkokuKbn = "7"
            End Select
            '年度
            If Me.txtNendoEra.EraNumber = 0 Then
                ' An era number of 0 counts as no era and is stored as null.
                row.SetNofushoNendoEraNull()
            Else
                row.NofushoNendoEra = Me.txtNendoEra.EraNumber
            End If
            ' Each ...Kbn column saves the control's IsOverWrite result, and it is written even
            ' when the value itself was set null. ExecAutoCalc reads NofushoHonzeiKingakuKbn to
            ' decide whether the entered principal tax replaces the computed one.
            row.NofushoNendoEraKbn = Me.txtNendoEra.IsOverWrite()

            If IsDBNull(Me.txtNendo.DBValue) Then
                row.SetNofushoNendoNull()
            Else
                row.NofushoNendo = Me.txtNendo.Text
            End If
            row.NofushoNendoKbn = Me.txtNendo.IsOverWrite()
            '税務署名
            If IsDBNull(Me.txtZeimusyoName.DBValue) Then
                row.SetNofushoZeimushoNameNull()
            Else
                row.NofushoZeimushoName = Me.txtZeimusyoName.Text
            End If
            row.NofushoZeimushoNameKbn = Me.txtZeimusyoName.IsOverWrite()
            '税務署番号
            row.NNofushoZeimushoNumber = Me.txtZeimusyoNo.DBValue
            ' Unlike most text fields, the tax office number just above takes the control's
            ' DBValue as it is, with no DBNull branch.
            row.NofushoZeimushoNumberKbn = Me.txtZeimusyoNo.IsOverWrite()
            '整理番号
            If IsDBNull(Me.txtSeiriNo.DBValue) Then
                row.SetNofushoSeiriNumberNull()
            Else
                row.NofushoSeiriNumber = Me.txtSeiriNo.Text
            End If
            row.NofushoSeiriNumberKbn = Me.txtSeiriNo.IsOverWrite()
            '電話番号
            If Me.txtTelNo.Value.Equals(String.Empty) Then
                ' The telephone number is tested on Value rather than DBValue, and an empty entry
                ' is stored as an empty string, not as null.
                row.NofushoTel = String.Empty
            Else
                row.NofushoTel = Me.txtTelNo.Value
            End If
            row.NofushoTelKbn = Me.txtTelNo.IsOverWrite()
            '住所
            row.NNofushoAddress = Me.txtAddress.DBValue
            ' The address also takes DBValue unchanged, like the tax office number.
            row.NofushoAddressKbn = Me.txtAddress.IsOverWrite()
            '氏名又は名称
            If IsDBNull(Me.txtSimei.DBValue) Then
                row.SetNofushoNameNull()
            Else
                row.NofushoName = Me.txtSimei.Text
            End If
            row.NofushoNameKbn = Me.txtSimei.IsOverWrite()
            '氏名又は名称（フリガナ）
            If IsDBNull(Me.txtFurigana.DBValue) Then
                row.SetNofushoFuriganaNull()
            Else
                row.NofushoFurigana = Me.txtFurigana.Text
            End If
            row.NofushoFuriganaKbn = Me.txtFurigana.IsOverWrite()
            '本税額
            row.NofushoHonzeiKingaku = ShzNullReplace.NDec(Me.txtHonzei.Text, False)
            ' This flag decides in ExecAutoCalc whether HonzeiKingaku comes from this field or
            ' from the return data.
            row.NofushoHonzeiKingakuKbn = Me.txtHonzei.IsOverWrite()

        Catch ex As Exception
            ' Any failure is rethrown to the caller, and the row may already hold some of the new
            ' values at that point.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes NofushoGokeigaku in the slip row from data already in m_ResultDS; it reads no
    ''' controls.
    ''' </summary>
    Friend Overrides Sub ExecAutoCalc()
        Try
            '一般納税者、小規模事業者区分
            '      　※本税額の計算　　①消費税
            '　　　一般納税者…本則課税の課税区分がある場合　その他の消費税
            '　　　小規模事業者…
            '　　　　小規模事業者
            '          簡易課税制度届出　なし
            '　　　　　　　　　　　　　　　　　法人
            '                                   後期  6.3.31
            '                                        　 個人・包括
            '                                   前期  6.3.31
            '          簡易課税制度届出　あり　２割特例　なし　法人
            '                                            　　個人・包括
            '                                  ２割特例　あり　法人　　※８％単一税率
            '                                            個人

            Dim _ShzNofusho As New ShzNofushoData
            Dim _ShzShinkokushoIppanData As New ShzShinkokushoIppanData
            Dim _ShzShinkokushoKaniData As New ShzShinkokushoKaniData
            Dim _ShzKomonsakiInfoData As New ShzKomonsakiInfoData
            Dim _ShzBaseData As New ShzBaseData
            Dim _Shz8perShinkokushoIppanData As New Shz8perShinkokushoIppanData
            Dim _Shz8perShinkokushoKaniData As New Shz8perShinkokushoKaniData

            ' Each table below is read the same way: its first row, or a new row not attached to
            ' the table when the table is empty. Later reads of these rows therefore never index
            ' an empty table.
            _ShzNofusho = m_ResultDS.ShzNofushoData
            Dim _ShzNofushoRow As ShzNofushoData.T_ShzNofushoRow

            If _ShzNofusho.T_ShzNofusho.Count <= 0 Then
                _ShzNofushoRow = _ShzNofusho.T_ShzNofusho.NewT_ShzNofushoRow
            Else
                _ShzNofushoRow = _ShzNofusho.T_ShzNofusho.Item(0)
            End If

            _ShzShinkokushoIppanData = m_ResultDS.ShzShinkokushoIppanData
            Dim _ShzShinkokushoIppanRow As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow

            If _ShzShinkokushoIppanData.T_ShzShinkokushoIppan.Count <= 0 Then
                _ShzShinkokushoIppanRow = _ShzShinkokushoIppanData.T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow
            Else
                _ShzShinkokushoIppanRow = _ShzShinkokushoIppanData.T_ShzShinkokushoIppan.Item(0)
            End If

            _ShzShinkokushoKaniData = m_ResultDS.ShzShinkokushoKaniData
            Dim _ShzShinkokushoKaniRow As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow

            If _ShzShinkokushoKaniData.T_ShzShinkokushoKani.Count <= 0 Then
                _ShzShinkokushoKaniRow = _ShzShinkokushoKaniData.T_ShzShinkokushoKani.NewT_ShzShinkokushoKaniRow
            Else
                _ShzShinkokushoKaniRow = _ShzShinkokushoKaniData.T_ShzShinkokushoKani.Item(0)
            End If

            _ShzKomonsakiInfoData = m_ResultDS.ShzKomonsakiInfoData
            Dim _ShzKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow

            If _ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Count <= 0 Then
                _ShzKomonsakiInfoRow = _ShzKomonsakiInfoData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            Else
                _ShzKomonsakiInfoRow = _ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0)
            End If

            _ShzBaseData = m_ResultDS.ShzBaseData
            Dim _ShzBaseRow As ShzBaseData.T_ShzBaseRow
            If _ShzBaseData.T_ShzBase.Count <= 0 Then
                _ShzBaseRow = _ShzBaseData.T_ShzBase.NewT_ShzBaseRow
            Else
                _ShzBaseRow = _ShzBaseData.T_ShzBase.Item(0)
            End If

            _Shz8perShinkokushoIppanData = m_ResultDS.Shz8perShinkokushoIppanData
            Dim _Shz8perShinkokushoIppanRow As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow

            If _Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppan.Count <= 0 Then
                _Shz8perShinkokushoIppanRow = _Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppan.NewT_Shz8perShinkokushoIppanRow
            Else
                _Shz8perShinkokushoIppanRow = _Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppan.Item(0)
            End If

            _Shz8perShinkokushoKaniData = m_ResultDS.Shz8perShinkokushoKaniData
            Dim _Shz8perShinkokushoKaniRow As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow

            If _Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKani.Count <= 0 Then
                _Shz8perShinkokushoKaniRow = _Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKani.NewT_Shz8perShinkokushoKaniRow
            Else
                _Shz8perShinkokushoKaniRow = _Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKani.Item(0)
            End If

            'ADD 2019/09/26 Start
            Dim _Shz6ShuShinkokushoKaniData As Shz6ShuShinkokushoKaniData
            Dim _Shz6ShuShinkokushoKaniRow As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow

            _Shz6ShuShinkokushoKaniData = m_ResultDS.Shz6ShuShinkokushoKaniData
            If _Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKani.Count <= 0 Then
                _Shz6ShuShinkokushoKaniRow = _Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKani.NewT_Shz6ShuShinkokushoKaniRow
            Else
                _Shz6ShuShinkokushoKaniRow = _Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKani.Item(0)
            End If
            'ADD 2019/09/26 End

            Dim _ShzV272ShinkokushoIppanData As ShzV272ShinkokushoIppanData
            Dim _ShzV272ShinkokushoIppanRow As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow

            _ShzV272ShinkokushoIppanData = m_ResultDS.ShzV272ShinkokushoIppanData
            If _ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppan.Count <= 0 Then
                _ShzV272ShinkokushoIppanRow = _ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppan.NewT_ShzV272ShinkokushoIppanRow
            Else
                _ShzV272ShinkokushoIppanRow = _ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppan.Item(0)
            End If

            Dim _Shz10PerShinkokushoIppanData As Shz10PerShinkokushoIppanData
            Dim _Shz10PerShinkokushoIppanRow As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow

            _Shz10PerShinkokushoIppanData = m_ResultDS.Shz10PerShinkokushoIppanData
            If _Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppan.Count <= 0 Then
                _Shz10PerShinkokushoIppanRow = _Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppan.NewT_Shz10PerShinkokushoIppanRow
            Else
                _Shz10PerShinkokushoIppanRow = _Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppan.Item(0)
            End If

            Dim _Shz10PerShinkokushoKaniData As Shz10PerShinkokushoKaniData
            Dim _Shz10PerShinkokushoKaniRow As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow

            _Shz10PerShinkokushoKaniData = m_ResultDS.Shz10PerShinkokushoKaniData
            If _Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKani.Count <= 0 Then
                _Shz10PerShinkokushoKaniRow = _Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKani.NewT_Shz10PerShinkokushoKaniRow
            Else
                _Shz10PerShinkokushoKaniRow = _Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKani.Item(0)
            End If

            Dim _ShzVR051ShinkokushoIppanData As ShzVR051ShinkokushoIppanData
            Dim _ShzVR051ShinkokushoIppanRow As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow

            _ShzVR051ShinkokushoIppanData = m_ResultDS.ShzVR051ShinkokushoIppanData
            If _ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppan.Count <= 0 Then
                _ShzVR051ShinkokushoIppanRow = _ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppan.NewT_ShzVR051ShinkokushoIppanRow
            Else
                _ShzVR051ShinkokushoIppanRow = _ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppan.Item(0)
            End If

            Dim _ShzVR051ShinkokushoKaniData As ShzVR051ShinkokushoKaniData
            Dim _ShzVR051ShinkokushoKaniRow As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow

            _ShzVR051ShinkokushoKaniData = m_ResultDS.ShzVR051ShinkokushoKaniData
            If _ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKani.Count <= 0 Then
                _ShzVR051ShinkokushoKaniRow = _ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKani.NewT_ShzVR051ShinkokushoKaniRow
            Else
                _ShzVR051ShinkokushoKaniRow = _ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKani.Item(0)
            End If

            ' The style code in the first T_ShzBase row picks the source: "0" the base tables, "1"
            ' the 8per pair, "2" the 6Shu simplified row with the 8per general row, "3" the 6Shu
            ' simplified row with the V272 general row, "4" or "5" the 10Per pair, "6" the VR051
            ' pair. KazeiKbn "1" reads the Kani (簡易) row, and any other value reads the Ippan (一般)
            ' row. Any other style code leaves KakutokuKbn at 0. T_ShzBase is indexed directly,
            ' without the empty fallback, so it must hold a row here.
            Dim KakutokuKbn As Decimal   '取得区分

            'ADD 2019/09/13 Start
            'ADD 2019/09/26 Start
            If _ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("0") Then
                'ノーマル
                If _ShzKomonsakiInfoRow.KazeiKbn = "1" Then
                    ' Example: style "0" with KazeiKbn "1" takes KaniKingaku26 from the base
                    ' simplified return.
                    KakutokuKbn = _ShzShinkokushoKaniRow.KaniKingaku26
                Else
                    KakutokuKbn = _ShzShinkokushoIppanRow.IppanKingaku26
                End If

            ElseIf _ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("1") Then
                '新様式（個人・本則）
                If _ShzKomonsakiInfoRow.KazeiKbn = "1" Then
                    KakutokuKbn = _Shz8perShinkokushoKaniRow.KaniKingaku26
                Else
                    KakutokuKbn = _Shz8perShinkokushoIppanRow.IppanKingaku26
                End If

            ElseIf _ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("2") Then
                '新様式（個人・簡易）
                If _ShzKomonsakiInfoRow.KazeiKbn = "1" Then
                    ' Styles "2" and "3" share the 6Shu simplified row and differ only in the
                    ' general row they read.
                    KakutokuKbn = _Shz6ShuShinkokushoKaniRow.KaniKingaku26
                Else
                    KakutokuKbn = _Shz8perShinkokushoIppanRow.IppanKingaku26
                End If
            ElseIf _ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("3") Then
                '新様式（法人）
                If _ShzKomonsakiInfoRow.KazeiKbn = "1" Then
                    KakutokuKbn = _Shz6ShuShinkokushoKaniRow.KaniKingaku26
                Else
                    KakutokuKbn = _ShzV272ShinkokushoIppanRow.IppanKingaku26
                End If
            ElseIf _ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") OrElse _
                 _ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then
                '新様式（個人・簡易）
                If _ShzKomonsakiInfoRow.KazeiKbn = "1" Then
                    KakutokuKbn = _Shz10PerShinkokushoKaniRow.KaniKingaku26
                Else
                    KakutokuKbn = _Shz10PerShinkokushoIppanRow.IppanKingaku26
                End If
            ElseIf _ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("6") Then
                '新様式（令和5年10月 制度改定対応）
                If _ShzKomonsakiInfoRow.KazeiKbn = "1" Then
                    KakutokuKbn = _ShzVR051ShinkokushoKaniRow.KaniKingaku26
                Else
                    KakutokuKbn = _ShzVR051ShinkokushoIppanRow.IppanKingaku26
                End If
            End If
            'ADD 2019/09/26 End
            'ADD 2019/09/13 End

            Dim HonzeiKingaku As Decimal

            ' Only a positive amount becomes the principal tax. Zero or a negative amount, such as
            ' -3000, leaves HonzeiKingaku at 0, so no negative principal enters the total.
            HonzeiKingaku = 0
            If KakutokuKbn > 0 Then
                HonzeiKingaku = KakutokuKbn
            End If

            'Edit Start 2015/02/08
            With _ShzNofushoRow
                ' When the slip row's overwrite flag is set, the principal tax saved by SetData
                ' replaces the computed one, so a manual entry survives recalculation.
                If ShzNullReplace.NBool(_ShzNofushoRow("NofushoHonzeiKingakuKbn")) Then
                    '●本税額変更変更となっている場合
                    HonzeiKingaku = ShzNullReplace.NDec(_ShzNofushoRow("NofushoHonzeiKingaku"), False)
                End If

                ' The five amounts are read by column name through NDec, which avoids the typed
                ' getters. Example: Kingaku26 of 120000 with no overwrite, 重加算税 0, 加算税 5000, 利子税 0
                ' and 延滞税 1000 gives a total of 126000. If the flag is set and the stored
                ' principal is 100000, the total becomes 106000.
                _ShzNofushoRow.NofushoGokeigaku = HonzeiKingaku + _
                                                ShzNullReplace.NDec(_ShzNofushoRow("NofushoJukazeiKingaku"), False) + _
                                                ShzNullReplace.NDec(_ShzNofushoRow("NofushoKasanzeiZeigaku"), False) + _
                                                ShzNullReplace.NDec(_ShzNofushoRow("NofushoRishigaku"), False) + _
                                                ShzNullReplace.NDec(_ShzNofushoRow("NofushoEntaigaku"), False)

                ' The sum is then passed through DecimalUtil.CutDecimal with the limits
                ' 999999999999 and -99999999999 before it is kept.
                .NofushoGokeigaku = DecimalUtil.CutDecimal(.NofushoGokeigaku, 999999999999D, -99999999999D)
            End With
            'Edit End   2015/02/08

        Catch ex As Exception
            ' Errors propagate to the caller unchanged in type, and any total already assigned
            ' stays in the row.
            Throw ex
        End Try
    End Sub

End Class
