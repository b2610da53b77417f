' Binds the 付表5-(2) simplified-method page and the first row of 付表4 to the first rows of their
' dataset tables. DefineForm groups the page's editors into arrays once. ShowData copies the table
' values into those arrays, and SetData copies them back. The JigyobunruiKbn flag of the first
' client-info row decides three things: which controls are disabled, whether ValidateInput runs
' its column check, and whether a purchase-rate string is shown. PageCheck runs the form's own
' validation first and then the column check. Initialize must run before ShowData or SetData,
' because the arrays they read are created only in DefineForm.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz6ShuFuhyo52
    Inherits frmShz8PerTreePageBase

    '-----------------------------------------------------------------------------------
    '<summary>
    '画面の入力項目を定義する
    '</summary>
    '-----------------------------------------------------------------------------------
    ''' <summary>
    ''' 画面初期処理（フォーム定義）
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' DefineForm has to run first, because the next line chooses between two arrays it
        ' creates; choosing earlier would store Nothing in m_currentDisabledControls.
        DefineForm()
        ' When the flag is True, the chosen set is the purchase-rate box and row 5 (A to D). When
        ' it is False, the set is rows 6 to 37, including the Wariai editors and the row 37
        ' formula box. The chosen array is then passed to every show and set helper for the 5-(2)
        ' row.
        m_currentDisabledControls = If(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn, m_disabledControlsByJigyoBunruiKubunTrue, m_disabledControlsByJigyoBunruiKubunFalse)
    End Sub

    ''' <summary>
    ''' Only the controls listed here reach the show and set helpers, so an editor added to the
    ''' designer but left out of these arrays is neither displayed nor saved. In rows 1, 6 and 14 to
    ''' 37, columns A to C are result editors and column D is a plain input. Rows 2 to 5 and 7 to 13
    ''' are plain inputs in every column, and rows 7 to 12 also carry a DWariai result editor.
    ''' </summary>
    Private Sub DefineForm()

        '入力、解決使用値が有るコントロール
        m_resultNumericEditors = New Framework.UI.JalnorexResultNumericEditor() _
              {txtFhyo5_2Kingaku1A, txtFhyo5_2Kingaku1B, txtFhyo5_2Kingaku1C, _
               txtFhyo5_2Kingaku6A, txtFhyo5_2Kingaku6B, txtFhyo5_2Kingaku6C, _
               txtFhyo5_2Kingaku7DWariai, txtFhyo5_2Kingaku8DWariai, txtFhyo5_2Kingaku9DWariai, _
               txtFhyo5_2Kingaku10DWariai, txtFhyo5_2Kingaku11DWariai, txtFhyo5_2Kingaku12DWariai, _
               txtFhyo5_2Kingaku14A, txtFhyo5_2Kingaku14B, txtFhyo5_2Kingaku14C, _
               txtFhyo5_2Kingaku15A, txtFhyo5_2Kingaku15B, txtFhyo5_2Kingaku15C, _
               txtFhyo5_2Kingaku16A, txtFhyo5_2Kingaku16B, txtFhyo5_2Kingaku16C, _
               txtFhyo5_2Kingaku17A, txtFhyo5_2Kingaku17B, txtFhyo5_2Kingaku17C, _
               txtFhyo5_2Kingaku18A, txtFhyo5_2Kingaku18B, txtFhyo5_2Kingaku18C, _
               txtFhyo5_2Kingaku19A, txtFhyo5_2Kingaku19B, txtFhyo5_2Kingaku19C, _
               txtFhyo5_2Kingaku20A, txtFhyo5_2Kingaku20B, txtFhyo5_2Kingaku20C, _
               txtFhyo5_2Kingaku21A, txtFhyo5_2Kingaku21B, txtFhyo5_2Kingaku21C, _
               txtFhyo5_2Kingaku22A, txtFhyo5_2Kingaku22B, txtFhyo5_2Kingaku22C, _
               txtFhyo5_2Kingaku23A, txtFhyo5_2Kingaku23B, txtFhyo5_2Kingaku23C, _
               txtFhyo5_2Kingaku24A, txtFhyo5_2Kingaku24B, txtFhyo5_2Kingaku24C, _
               txtFhyo5_2Kingaku25A, txtFhyo5_2Kingaku25B, txtFhyo5_2Kingaku25C, _
               txtFhyo5_2Kingaku26A, txtFhyo5_2Kingaku26B, txtFhyo5_2Kingaku26C, _
               txtFhyo5_2Kingaku27A, txtFhyo5_2Kingaku27B, txtFhyo5_2Kingaku27C, _
               txtFhyo5_2Kingaku28A, txtFhyo5_2Kingaku28B, txtFhyo5_2Kingaku28C, _
               txtFhyo5_2Kingaku29A, txtFhyo5_2Kingaku29B, txtFhyo5_2Kingaku29C, _
               txtFhyo5_2Kingaku30A, txtFhyo5_2Kingaku30B, txtFhyo5_2Kingaku30C, _
               txtFhyo5_2Kingaku31A, txtFhyo5_2Kingaku31B, txtFhyo5_2Kingaku31C, _
               txtFhyo5_2Kingaku32A, txtFhyo5_2Kingaku32B, txtFhyo5_2Kingaku32C, _
               txtFhyo5_2Kingaku33A, txtFhyo5_2Kingaku33B, txtFhyo5_2Kingaku33C, _
               txtFhyo5_2Kingaku34A, txtFhyo5_2Kingaku34B, txtFhyo5_2Kingaku34C, _
               txtFhyo5_2Kingaku35A, txtFhyo5_2Kingaku35B, txtFhyo5_2Kingaku35C, _
               txtFhyo5_2Kingaku36A, txtFhyo5_2Kingaku36B, txtFhyo5_2Kingaku36C, _
               txtFhyo5_2Keisanshiki37D, txtFhyo5_2Kingaku37A, txtFhyo5_2Kingaku37B, txtFhyo5_2Kingaku37C}

        '入力コントロール
        m_numericEditors = New Framework.UI.JalnorexNumericEditor() _
              {txtFhyo5_2Kingaku1D, _
               txtFhyo5_2Kingaku2A, txtFhyo5_2Kingaku2B, txtFhyo5_2Kingaku2C, txtFhyo5_2Kingaku2D, _
               txtFhyo5_2Kingaku3A, txtFhyo5_2Kingaku3B, txtFhyo5_2Kingaku3C, txtFhyo5_2Kingaku3D, _
               txtFhyo5_2Kingaku4A, txtFhyo5_2Kingaku4B, txtFhyo5_2Kingaku4C, txtFhyo5_2Kingaku4D, _
               txtFhyo5_2Kingaku5A, txtFhyo5_2Kingaku5B, txtFhyo5_2Kingaku5C, txtFhyo5_2Kingaku5D, _
               txtFhyo5_2Kingaku6D, _
               txtFhyo5_2Kingaku7A, txtFhyo5_2Kingaku7B, txtFhyo5_2Kingaku7C, txtFhyo5_2Kingaku7D, _
               txtFhyo5_2Kingaku8A, txtFhyo5_2Kingaku8B, txtFhyo5_2Kingaku8C, txtFhyo5_2Kingaku8D, _
               txtFhyo5_2Kingaku9A, txtFhyo5_2Kingaku9B, txtFhyo5_2Kingaku9C, txtFhyo5_2Kingaku9D, _
               txtFhyo5_2Kingaku10A, txtFhyo5_2Kingaku10B, txtFhyo5_2Kingaku10C, txtFhyo5_2Kingaku10D, _
               txtFhyo5_2Kingaku11A, txtFhyo5_2Kingaku11B, txtFhyo5_2Kingaku11C, txtFhyo5_2Kingaku11D, _
               txtFhyo5_2Kingaku12A, txtFhyo5_2Kingaku12B, txtFhyo5_2Kingaku12C, txtFhyo5_2Kingaku12D, _
               txtFhyo5_2Kingaku13A, txtFhyo5_2Kingaku13B, txtFhyo5_2Kingaku13C, txtFhyo5_2Kingaku13D, _
               txtFhyo5_2Kingaku14D, _
               txtFhyo5_2Kingaku15D, _
               txtFhyo5_2Kingaku16D, _
               txtFhyo5_2Kingaku17D, _
               txtFhyo5_2Kingaku18D, _
               txtFhyo5_2Kingaku19D, _
               txtFhyo5_2Kingaku20D, _
               txtFhyo5_2Kingaku21D, _
               txtFhyo5_2Kingaku22D, _
               txtFhyo5_2Kingaku23D, _
               txtFhyo5_2Kingaku24D, _
               txtFhyo5_2Kingaku25D, _
               txtFhyo5_2Kingaku26D, _
               txtFhyo5_2Kingaku27D, _
               txtFhyo5_2Kingaku28D, _
               txtFhyo5_2Kingaku29D, _
               txtFhyo5_2Kingaku30D, _
               txtFhyo5_2Kingaku31D, _
               txtFhyo5_2Kingaku32D, _
               txtFhyo5_2Kingaku33D, _
               txtFhyo5_2Kingaku34D, _
               txtFhyo5_2Kingaku35D, _
               txtFhyo5_2Kingaku36D, _
               txtFhyo5_2Kingaku37D}

        ' Row 1 of 付表4: columns A and D are always handled as plain inputs.
        m_numericEditorsFuhyo4 = New Framework.UI.JalnorexNumericEditor() _
            {txtFhyo4Kingaku1A, txtFhyo4Kingaku1D}

        ' Columns B and C of 付表4 row 1 are handled as result editors only when
        ' m_canOverWriteKazeiHyojunGaku is True; otherwise ShowData and SetData treat them as
        ' plain editors.
        m_resultNumericEditorsFuhyo4 = New Framework.UI.JalnorexResultNumericEditor() _
            {txtFhyo4Kingaku1B, txtFhyo4Kingaku1C}

        '事業区分「True」で使用不可にするコントロール
        m_disabledControlsByJigyoBunruiKubunTrue = New Windows.Forms.Control() _
            {txtFhyo5_2Shiireritsu, txtFhyo5_2Kingaku5A, txtFhyo5_2Kingaku5B, txtFhyo5_2Kingaku5C, txtFhyo5_2Kingaku5D}

        '事業区分「False」で使用不可にするコントロール
        m_disabledControlsByJigyoBunruiKubunFalse = New Windows.Forms.Control() _
            {txtFhyo5_2Kingaku6A, txtFhyo5_2Kingaku6B, txtFhyo5_2Kingaku6C, txtFhyo5_2Kingaku6D, _
             txtFhyo5_2Kingaku7A, txtFhyo5_2Kingaku7B, txtFhyo5_2Kingaku7C, txtFhyo5_2Kingaku7D, txtFhyo5_2Kingaku7DWariai, _
             txtFhyo5_2Kingaku8A, txtFhyo5_2Kingaku8B, txtFhyo5_2Kingaku8C, txtFhyo5_2Kingaku8D, txtFhyo5_2Kingaku8DWariai, _
             txtFhyo5_2Kingaku9A, txtFhyo5_2Kingaku9B, txtFhyo5_2Kingaku9C, txtFhyo5_2Kingaku9D, txtFhyo5_2Kingaku9DWariai, _
             txtFhyo5_2Kingaku10A, txtFhyo5_2Kingaku10B, txtFhyo5_2Kingaku10C, txtFhyo5_2Kingaku10D, txtFhyo5_2Kingaku10DWariai, _
             txtFhyo5_2Kingaku11A, txtFhyo5_2Kingaku11B, txtFhyo5_2Kingaku11C, txtFhyo5_2Kingaku11D, txtFhyo5_2Kingaku11DWariai, _
             txtFhyo5_2Kingaku12A, txtFhyo5_2Kingaku12B, txtFhyo5_2Kingaku12C, txtFhyo5_2Kingaku12D, txtFhyo5_2Kingaku12DWariai, _
             txtFhyo5_2Kingaku13A, txtFhyo5_2Kingaku13B, txtFhyo5_2Kingaku13C, txtFhyo5_2Kingaku13D, _
             txtFhyo5_2Kingaku14A, txtFhyo5_2Kingaku14B, txtFhyo5_2Kingaku14C, txtFhyo5_2Kingaku14D, _
             txtFhyo5_2Kingaku15A, txtFhyo5_2Kingaku15B, txtFhyo5_2Kingaku15C, txtFhyo5_2Kingaku15D, _
             txtFhyo5_2Kingaku16A, txtFhyo5_2Kingaku16B, txtFhyo5_2Kingaku16C, txtFhyo5_2Kingaku16D, _
             txtFhyo5_2Kingaku17A, txtFhyo5_2Kingaku17B, txtFhyo5_2Kingaku17C, txtFhyo5_2Kingaku17D, _
             txtFhyo5_2Kingaku18A, txtFhyo5_2Kingaku18B, txtFhyo5_2Kingaku18C, txtFhyo5_2Kingaku18D, _
             txtFhyo5_2Kingaku19A, txtFhyo5_2Kingaku19B, txtFhyo5_2Kingaku19C, txtFhyo5_2Kingaku19D, _
             txtFhyo5_2Kingaku20A, txtFhyo5_2Kingaku20B, txtFhyo5_2Kingaku20C, txtFhyo5_2Kingaku20D, _
             txtFhyo5_2Kingaku21A, txtFhyo5_2Kingaku21B, txtFhyo5_2Kingaku21C, txtFhyo5_2Kingaku21D, _
             txtFhyo5_2Kingaku22A, txtFhyo5_2Kingaku22B, txtFhyo5_2Kingaku22C, txtFhyo5_2Kingaku22D, _
             txtFhyo5_2Kingaku23A, txtFhyo5_2Kingaku23B, txtFhyo5_2Kingaku23C, txtFhyo5_2Kingaku23D, _
             txtFhyo5_2Kingaku24A, txtFhyo5_2Kingaku24B, txtFhyo5_2Kingaku24C, txtFhyo5_2Kingaku24D, _
             txtFhyo5_2Kingaku25A, txtFhyo5_2Kingaku25B, txtFhyo5_2Kingaku25C, txtFhyo5_2Kingaku25D, _
             txtFhyo5_2Kingaku26A, txtFhyo5_2Kingaku26B, txtFhyo5_2Kingaku26C, txtFhyo5_2Kingaku26D, _
             txtFhyo5_2Kingaku27A, txtFhyo5_2Kingaku27B, txtFhyo5_2Kingaku27C, txtFhyo5_2Kingaku27D, _
             txtFhyo5_2Kingaku28A, txtFhyo5_2Kingaku28B, txtFhyo5_2Kingaku28C, txtFhyo5_2Kingaku28D, _
             txtFhyo5_2Kingaku29A, txtFhyo5_2Kingaku29B, txtFhyo5_2Kingaku29C, txtFhyo5_2Kingaku29D, _
             txtFhyo5_2Kingaku30A, txtFhyo5_2Kingaku30B, txtFhyo5_2Kingaku30C, txtFhyo5_2Kingaku30D, _
             txtFhyo5_2Kingaku31A, txtFhyo5_2Kingaku31B, txtFhyo5_2Kingaku31C, txtFhyo5_2Kingaku31D, _
             txtFhyo5_2Kingaku32A, txtFhyo5_2Kingaku32B, txtFhyo5_2Kingaku32C, txtFhyo5_2Kingaku32D, _
             txtFhyo5_2Kingaku33A, txtFhyo5_2Kingaku33B, txtFhyo5_2Kingaku33C, txtFhyo5_2Kingaku33D, _
             txtFhyo5_2Kingaku34A, txtFhyo5_2Kingaku34B, txtFhyo5_2Kingaku34C, txtFhyo5_2Kingaku34D, _
             txtFhyo5_2Kingaku35A, txtFhyo5_2Kingaku35B, txtFhyo5_2Kingaku35C, txtFhyo5_2Kingaku35D, _
             txtFhyo5_2Kingaku36A, txtFhyo5_2Kingaku36B, txtFhyo5_2Kingaku36C, txtFhyo5_2Kingaku36D, _
             txtFhyo5_2Keisanshiki37D, txtFhyo5_2Kingaku37A, txtFhyo5_2Kingaku37B, txtFhyo5_2Kingaku37C, txtFhyo5_2Kingaku37D}

    End Sub

    '-----------------------------------------------------------------------------------
    '<summary>入力チェック</summary>
    '<returns></returns>
    '-----------------------------------------------------------------------------------
    Private Function ValidateInput() As Boolean

        ' Starts as True, so the page passes when the flag is False, when no column fails, or when
        ' the user answers anything other than Yes.
        Dim ret As Boolean = True

        '事業区分がTrueの場合
        If CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = True Then

            'チェック対象のA～C列
            Dim retsuName() As String = {"A", "B", "C"}
            ' The full-width letters are used only as the message parameter, while the half-width
            ' letters at the same index build control names.
            Dim retsuNameZenkaku() As String = {"Ａ", "Ｂ", "Ｃ"}
            ' Stays empty when no column fails, which is what the IsNullOrEmpty test below relies
            ' on.
            Dim targetRetsuName As String = String.Empty
            Dim targetRetsuNameZenkaku As String = String.Empty

            'ミスがあったA～Cの列を探す
            For i As Integer = 0 To retsuName.Length - 1
                ' Columns are checked in the order A, B, C, and Exit For stops at the first
                ' failure, so if both B and C fail only Ｂ is reported.
                If ConsistencyCheck(retsuName(i)) = False Then
                    targetRetsuName = retsuName(i)
                    targetRetsuNameZenkaku = retsuNameZenkaku(i)
                    Exit For
                End If

            Next

            '最初にミスがあった列についてエラーメッセージを表示し処理継続確認
            If String.IsNullOrEmpty(targetRetsuNameZenkaku) = False Then
                ' The message receives the form name and the failing column. Only a Yes answer
                ' marks the page as failing; any other answer leaves ret True and lets the page go
                ' on.
                If UIUtil.ShowMessage(Me.UserContext, "Shz_Con_Fuhyo5_4RanZeroErr", _
                        "Fuhyo", "付表5-(2)", "Kbn", targetRetsuNameZenkaku, "", "") = Windows.Forms.DialogResult.Yes Then
                    ret = False
                    ' Scrolls the base panel back to its origin, then focuses row 1 of the failing
                    ' column in pnlInput1, for example txtFhyo5_2Kingaku1B when column B failed.
                    Me.pnlBase.AutoScrollPosition = New System.Drawing.Point(0, 0)
                    CType(UIUtil.FindControl(pnlInput1, String.Format("txtFhyo5_2Kingaku1{0}", targetRetsuName)), Framework.UI.JalnorexNumericEditor).Focus()
                End If
            End If
        End If

        ' False means the check failed; PageCheck inverts this into its own error flag.
        Return ret

    End Function

    '-----------------------------------------------------------------------------------
    '<summary>チェック処理</summary>
    '<param name="targetRetsuName">対象の列名</param>
    '<returns></returns>
    '-----------------------------------------------------------------------------------
    Private Function ConsistencyCheck(ByVal targetRetsuName As String) As Boolean

        ' Returns False for a column whose rows 1 to 3 are all zero while at least one of rows 6
        ' to 19 is not zero.
        Dim ret As Boolean = True

        '対象列の「1」～「3」
        Dim kingaku1A5_C5 As New List(Of Decimal)(3)
        ' Rows 1 to 3 of the column are found by name in pnlInput1 and read through
        ' CalculateValue. Renaming these editors or moving them to another panel changes what this
        ' lookup finds.
        For i As Integer = 1 To 3
            kingaku1A5_C5.Add(DirectCast(UIUtil.FindControl(Me.pnlInput1, String.Format("txtFhyo5_2Kingaku{0}{1}", i, targetRetsuName)), Framework.UI.JalnorexNumericEditor).CalculateValue)
        Next

        '対象列の「6」～「19」
        Dim fhyo4_6_Fhyo4_19 As New List(Of Decimal)(14)
        ' Rows 6 to 12 are searched in pnlInput3Sub1, and rows 13 to 19 in pnlInput3Sub2 below,
        ' giving 14 values in row order.
        For iGyo As Integer = 6 To 12
            fhyo4_6_Fhyo4_19.Add(DirectCast(UIUtil.FindControl(Me.pnlInput3Sub1, String.Format("txtFhyo5_2Kingaku{0}{1}", iGyo, targetRetsuName)), Framework.UI.JalnorexNumericEditor).CalculateValue)
        Next
        ' The split at row 13 follows the panel each row's editors sit in.
        For iGyo As Integer = 13 To 19
            fhyo4_6_Fhyo4_19.Add(DirectCast(UIUtil.FindControl(Me.pnlInput3Sub2, String.Format("txtFhyo5_2Kingaku{0}{1}", iGyo, targetRetsuName)), Framework.UI.JalnorexNumericEditor).CalculateValue)
        Next

        '「1」～「3」が全て0で、「6」～「19」に0以外がある場合
        If kingaku1A5_C5.All(Function(x) x = Decimal.Zero) AndAlso
            fhyo4_6_Fhyo4_19.Any(Function(x) x <> Decimal.Zero) Then

            ' Example: if 1A, 2A and 3A are all 0 and 8A is 500, All is True and Any is True, so
            ' column A fails. If 2A were 100 instead, All would be False and the column would
            ' pass.
            ret = False

        End If

        ' With no values in rows 6 to 19, or with any non-zero value in rows 1 to 3, the result
        ' stays True.
        Return ret

    End Function

    '-----------------------------------------------------------------------------------
    '<summary>仕入率(簡易)</summary>
    '<returns>仕入率</returns>
    '-----------------------------------------------------------------------------------
    Private Function GetMinashiShiireZeiritsuString(ByVal komonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow) As String

        ' Stays empty when the flag is True or when row 5 is zero in all four columns, so the
        ' purchase-rate box is cleared in those cases.
        Dim shiireZeiritsuString As String = String.Empty

        '事業区分がTrueの場合は処理しない
        If komonsakiInfoRow.JigyobunruiKbn <> False Then
            ' Any value other than False returns early, so only the False branch reads row 5 and
            ' the JigyoKbn columns.
            Return shiireZeiritsuString
        End If

        'A「5」～D「5」がすべて0の場合
        If txtFhyo5_2Kingaku5A.CalculateValue = Decimal.Zero AndAlso
           txtFhyo5_2Kingaku5B.CalculateValue = Decimal.Zero AndAlso
           txtFhyo5_2Kingaku5C.CalculateValue = Decimal.Zero AndAlso
           txtFhyo5_2Kingaku5D.CalculateValue = Decimal.Zero Then
        Else
            '検索を開始
            Dim q As Integer = 1
            ' Scans JigyoKbn1 to JigyoKbn6 in order; the first column that reads True decides the
            ' rate.
            Do
                'JigyoKbn1～6のうち最初にTrueである区分の仕入率をセットする
                If NullReplace.NBool(komonsakiInfoRow.Item(String.Format("JigyoKbn{0}", q))) = True Then
                    ' GetName receives the 1-based index of the matching column; for example, if
                    ' only JigyoKbn3 is True, this calls GetName(3).
                    shiireZeiritsuString = ShzCommon.MinashiKbn.GetName(q)
                    Exit Do
                End If
                ' Exit Do skips this increment, so after a match q stays between 1 and 6.
                q = q + 1

            Loop Until q > 6

            'JigyoKbn1～6がすべてFalseだった場合
            If q > 6 Then
                ' q reaches 7 only when all six columns were not True; the rate then falls back to
                ' the name for key "2".
                shiireZeiritsuString = ShzCommon.MinashiKbn.GetName("2")
            End If
        End If

        ' Either empty or the name chosen above; ShowData writes it straight into
        ' txtFhyo5_2Shiireritsu.
        Return shiireZeiritsuString

    End Function

    '-----------------------------------------------------------------------------------
    '<summary>ページチェック</summary>
    '<returns>エラーがある場合True</returns>
    '-----------------------------------------------------------------------------------
    Protected Overrides Function PageCheck() As Boolean

        ' Form.Validate returns True when the controls validate, so it is inverted here to give
        ' True for an error.
        Dim ret As Boolean = Not Me.Validate()

        ' The column check and its message run only after field validation has passed.
        If ret = False Then
            ret = Not ValidateInput()
        End If

        ' True stops the page; the value is True either from failed field validation or from a Yes
        ' answer in ValidateInput.
        Return ret

    End Function

    '-----------------------------------------------------------------------------------
    '<summary>画面へのデータ表示
    '</summary>
    '-----------------------------------------------------------------------------------
    Friend Overrides Sub ShowData()

        ' Only the first row of each table is shown and saved.
        Dim fuhyo5_2Kani As Shz6ShuFhyo5_2KaniData.T_Shz6ShuFhyo5_2KaniRow = _
           Me.CommonDS.Shz6ShuFhyo52Kani.T_Shz6ShuFhyo5_2Kani(0)

        ' Result editors get the current disabled set and m_overWriteControler, so editors in the
        ' disabled set may be handled differently from enabled ones by these helpers.
        ShowDataToJalnorexResultNumericEditor(fuhyo5_2Kani, m_resultNumericEditors, m_currentDisabledControls, _
                  m_overWriteControler)
        ShowDataToJalnorexNumericEditor(fuhyo5_2Kani, m_numericEditors, m_currentDisabledControls)

        ' Must stay after the plain editors are filled, because GetMinashiShiireZeiritsuString
        ' reads row 5 through CalculateValue and would otherwise see the previous values.
        txtFhyo5_2Shiireritsu.DBValue = GetMinashiShiireZeiritsuString(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0))

        Dim fuhyo4Kani As Shz8perFhyo4KaniData.T_Shz8perFhyo4KaniRow = _
           Me.CommonDS.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani(0)

        '付表4の課税標準額１欄
        ShowDataToJalnorexNumericEditor(fuhyo4Kani, m_numericEditorsFuhyo4)

        ' The same flag governs SetData below, so columns B and C of 付表4 row 1 are shown and saved
        ' in the same mode.
        If m_canOverWriteKazeiHyojunGaku Then
            '課税標準額を手入力することが可能な場合は、
            '解決後使用額を表示
            ShowDataToJalnorexResultNumericEditor(fuhyo4Kani, m_resultNumericEditorsFuhyo4, m_overWriteControler)
        Else
            '課税標準額を手入力できない場合
            ShowDataToJalnorexNumericEditor(fuhyo4Kani, m_resultNumericEditorsFuhyo4)
        End If

    End Sub

    '-----------------------------------------------------------------------------------
    '<summary>画面からのデータ取得</summary>
    '-----------------------------------------------------------------------------------
    Friend Overrides Sub SetData()

        ' Reads back into the same first rows that ShowData displayed.
        Dim fuhyo5_2Kani As Shz6ShuFhyo5_2KaniData.T_Shz6ShuFhyo5_2KaniRow = _
           Me.CommonDS.Shz6ShuFhyo52Kani.T_Shz6ShuFhyo5_2Kani(0)

        ' Unlike in ShowData, the overwrite controller is not passed here; only the disabled set
        ' goes along with the editors.
        SetDataFromJalnorexResultNumericEditor(fuhyo5_2Kani, m_resultNumericEditors, m_currentDisabledControls)
        SetDataFromJalnorexNumericEditor(fuhyo5_2Kani, m_numericEditors, m_currentDisabledControls)

        Dim fuhyo4Kani As Shz8perFhyo4KaniData.T_Shz8perFhyo4KaniRow = _
           Me.CommonDS.Shz8perFhyo4Kani.T_Shz8perFhyo4Kani(0)

        SetDataFromJalnorexNumericEditor(fuhyo4Kani, m_numericEditorsFuhyo4)

        ' Must match the branch in ShowData so that what was displayed for columns B and C is
        ' written back the same way.
        If m_canOverWriteKazeiHyojunGaku Then
            '課税標準額を手入力することが可能な場合は、
            '解決後使用額を設定
            SetDataFromJalnorexResultNumericEditor(fuhyo4Kani, m_resultNumericEditorsFuhyo4)
        Else
            '課税標準額を手入力できない場合
            SetDataFromJalnorexNumericEditor(fuhyo4Kani, m_resultNumericEditorsFuhyo4)
        End If

    End Sub

    '------------------------------------------------------------------------------------------
    '<summary>
    'when page selected, set the ScrollableControl.AutoScrollPosition = (0,0)
    '</summary>
    '------------------------------------------------------------------------------------------
    Protected Overrides Sub PageAfterSelect()

        ' The base class handling runs first, and the scroll reset follows it.
        MyBase.PageAfterSelect()
        ' Every time the page is selected, it opens at the top of pnlBase.
        Me.pnlBase.AutoScrollPosition = New System.Drawing.Point(0, 0)

    End Sub

    ''' <summary>
    ''' Drops the form's references to its control arrays and overwrite controller once it is
    ''' disposed; ShowData, SetData or the disabled-set choice would meet Nothing after this.
    ''' </summary>
    Private Sub MyDisposed(sender As Object, e As System.EventArgs) Handles Me.Disposed

        Me.m_overWriteControler = Nothing

        Me.m_numericEditors = Nothing
        Me.m_numericEditorsFuhyo4 = Nothing
        Me.m_resultNumericEditors = Nothing
        Me.m_resultNumericEditorsFuhyo4 = Nothing

        Me.m_currentDisabledControls = Nothing
        Me.m_disabledControlsByJigyoBunruiKubunFalse = Nothing
        Me.m_disabledControlsByJigyoBunruiKubunTrue = Nothing

    End Sub

End Class
