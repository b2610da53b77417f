' Binds a tax-form input page to the first row of two typed tables: form 5-2 rows 1 to 37 and form
' 4-2 row 1. ShowData copies values into numeric editors and SetData copies them back. Initialize
' must run before either of them. DefineForm sorts the editors into plain input arrays and
' auto-calculated result arrays, and Initialize then picks one of two disabled-control arrays from
' the client's JigyobunruiKbn flag. Each load and save passes the chosen disabled array to
' base-class helpers, and each load of result editors also passes the shared overwrite controller.
' The purchase-rate text is rebuilt from the client row on every ShowData, and SetData does not
' write it back.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiInfoData

Partial Public Class frmShz10PerFuhyo52
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Row 1_1 editors of form 4-2; 1_1A, 1_1B and 1_1X are always plain input editors, while 1_1C
    ''' switches role in DefineForm.
    ''' </summary>
    Friend WithEvents txtFhyo4_2Kingaku1_1X As JalnorexNumericEditor
    Friend WithEvents txtFhyo4_2Kingaku1_1B As JalnorexNumericEditor
    Friend WithEvents txtFhyo4_2Kingaku1_1A As JalnorexNumericEditor
    ''' <summary>
    ''' The formula editor of row 37 sits in the plain editor array and in the array disabled when
    ''' JigyobunruiKbn is False.
    ''' </summary>
    Friend WithEvents txtFhyo5_2Keisanshiki37X As JalnorexNumericEditor
    ''' <summary>
    ''' Under Option Strict On, this editor can sit in a JalnorexNumericEditor array only because
    ''' the result editor type converts to it by widening. The Else branch of DefineForm relies on
    ''' that.
    ''' </summary>
    Friend WithEvents txtFhyo4_2Kingaku1_1C As JalnorexResultNumericEditor

	''' <summary>消費税増税前税額控除規定において自動計上を上書き可能としている論理成分グループ</summary>
	Private m_overWriteControler As New ShzOverWriteControler(Me)
	''' <summary>数値更新フィールド</summary>
	Private m_numericEditors() As JalnorexNumericEditor
	''' <summary>
	''' Plain form 4-2 editors; whether 1_1C is among them depends on the branch DefineForm takes.
	''' </summary>
	Private m_numericEditorsFuhyo4_2() As JalnorexNumericEditor
	''' <summary>結果更新フィールド</summary>
	Private m_resultNumericEditors() As JalnorexResultNumericEditor
	''' <summary>
	''' Auto-calculated form 4-2 editors; it holds 1_1C only when DefineForm's condition on
	''' HojinKojinKbn and the return-form type holds.
	''' </summary>
	Private m_resultNumericEditorsFuhyo4_2() As JalnorexResultNumericEditor
	''' <summary>事業分類区分='1'／'0'のとき、使用不可とするコントロール配列</summary>
	Private m_disabledControlsByJigyoBunruiKubunFalse() As Control
	''' <summary>
	''' Disabled when JigyobunruiKbn is True: the purchase-rate box and all four row 5 editors.
	''' </summary>
	Private m_disabledControlsByJigyoBunruiKubunTrue() As Control
	''' <summary>無効化状態にあるコントロール配列</summary>
	Private m_currentDisabledControls() As Control

#Region "定義宣言"

    ''' <summary>
    ''' 画面初期処理（フォーム定義）
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' Must come first, because the next line picks between arrays that only DefineForm
        ' creates; in the other order the choice would be Nothing.
        DefineForm()
        ' JigyobunruiKbn is a Boolean on the first client row. True disables the row 5 controls,
        ' and False disables rows 6 to 37.
        m_currentDisabledControls = If(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn, m_disabledControlsByJigyoBunruiKubunTrue, m_disabledControlsByJigyoBunruiKubunFalse)
    End Sub

    ''' <summary>
    ''' Formの定義
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DefineForm()

        ' Stays Nothing when no data holder is found; "1".Equals(Nothing) is then False, so
        ' DefineForm takes the Else branch.
        Dim HojinKojinKbn As String

        ' Needs the parent form to be a frmShzTreeInputBase; any other parent makes the cast
        ' throw, and a missing parent leaves nothing to read DataHolder from.
        Dim dh As DataHolder = DirectCast(DirectCast(Me.ParentForm, frmShzTreeInputBase), FormBase).DataHolder

        If Not dh Is Nothing Then
            ' Reads the first element of GeneralData as text; the holder must be a
            ' GeneralDataHolder, or DirectCast throws.
            HojinKojinKbn = Convert.ToString(DirectCast(dh, GeneralDataHolder).GeneralData(0))
        End If

        '総額(旧 課税売上割合)
        m_resultNumericEditors = New JalnorexResultNumericEditor() _
                        {txtFhyo5_2Kingaku1A, txtFhyo5_2Kingaku1B, txtFhyo5_2Kingaku1C, _
                        txtFhyo5_2Kingaku6A, txtFhyo5_2Kingaku6B, txtFhyo5_2Kingaku6C, _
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
                        txtFhyo5_2Kingaku37A, txtFhyo5_2Kingaku37B, txtFhyo5_2Kingaku37C}

        '額合計
        m_numericEditors = New JalnorexNumericEditor() _
                        {txtFhyo5_2Kingaku1X, _
                        txtFhyo5_2Kingaku2A, txtFhyo5_2Kingaku2B, txtFhyo5_2Kingaku2C, txtFhyo5_2Kingaku2X, _
                        txtFhyo5_2Kingaku3A, txtFhyo5_2Kingaku3B, txtFhyo5_2Kingaku3C, txtFhyo5_2Kingaku3X, _
                        txtFhyo5_2Kingaku4A, txtFhyo5_2Kingaku4B, txtFhyo5_2Kingaku4C, txtFhyo5_2Kingaku4X, _
                        txtFhyo5_2Kingaku5A, txtFhyo5_2Kingaku5B, txtFhyo5_2Kingaku5C, txtFhyo5_2Kingaku5X, _
                        txtFhyo5_2Kingaku6X, _
                        txtFhyo5_2Kingaku7A, txtFhyo5_2Kingaku7B, txtFhyo5_2Kingaku7C, txtFhyo5_2Kingaku7X, _
                        txtFhyo5_2Kingaku8A, txtFhyo5_2Kingaku8B, txtFhyo5_2Kingaku8C, txtFhyo5_2Kingaku8X, _
                        txtFhyo5_2Kingaku9A, txtFhyo5_2Kingaku9B, txtFhyo5_2Kingaku9C, txtFhyo5_2Kingaku9X, _
                        txtFhyo5_2Kingaku10A, txtFhyo5_2Kingaku10B, txtFhyo5_2Kingaku10C, txtFhyo5_2Kingaku10X, _
                        txtFhyo5_2Kingaku11A, txtFhyo5_2Kingaku11B, txtFhyo5_2Kingaku11C, txtFhyo5_2Kingaku11X, _
                        txtFhyo5_2Kingaku12A, txtFhyo5_2Kingaku12B, txtFhyo5_2Kingaku12C, txtFhyo5_2Kingaku12X, _
                        txtFhyo5_2Kingaku13A, txtFhyo5_2Kingaku13B, txtFhyo5_2Kingaku13C, txtFhyo5_2Kingaku13X, _
                        txtFhyo5_2Kingaku14X, _
                        txtFhyo5_2Kingaku15X, _
                        txtFhyo5_2Kingaku16X, _
                        txtFhyo5_2Kingaku17X, _
                        txtFhyo5_2Kingaku18X, _
                        txtFhyo5_2Kingaku19X, _
                        txtFhyo5_2Kingaku20X, _
                        txtFhyo5_2Kingaku21X, _
                        txtFhyo5_2Kingaku22X, _
                        txtFhyo5_2Kingaku23X, _
                        txtFhyo5_2Kingaku24X, _
                        txtFhyo5_2Kingaku25X, _
                        txtFhyo5_2Kingaku26X, _
                        txtFhyo5_2Kingaku27X, _
                        txtFhyo5_2Kingaku28X, _
                        txtFhyo5_2Kingaku29X, _
                        txtFhyo5_2Kingaku30X, _
                        txtFhyo5_2Kingaku31X, _
                        txtFhyo5_2Kingaku32X, _
                        txtFhyo5_2Kingaku33X, _
                        txtFhyo5_2Kingaku34X, _
                        txtFhyo5_2Kingaku35X, _
                        txtFhyo5_2Kingaku36X, _
                        txtFhyo5_2Keisanshiki37X, txtFhyo5_2Kingaku37X}


        ' 参照中の決算情報行
        Dim kessan As ShzBaseData.T_ShzBaseRow = CommonDS.ShzBaseData.T_ShzBase(0)

        ' All three conditions must hold: HojinKojinKbn read from the parent is "1", the member
        ' flag m_HojinKojinKbn is set, and the return-form type on the first base row is "4" or
        ' "5". Only then is 1_1C handled as an auto-calculated editor.
        If "1".Equals(HojinKojinKbn) _
                   AndAlso m_HojinKojinKbn _
                   AndAlso ("4".Equals(kessan.ShinkokushoYoshikiKbn) _
                   OrElse "5".Equals(kessan.ShinkokushoYoshikiKbn)) Then


            ' In this branch 1_1C is left out of the plain array, so it is loaded and saved only
            ' through the result-editor helpers.
            m_numericEditorsFuhyo4_2 = New JalnorexNumericEditor() _
               {txtFhyo4_2Kingaku1_1A, txtFhyo4_2Kingaku1_1B, txtFhyo4_2Kingaku1_1X, _
               txtFhyo4_2Kingaku1X}

            ' 1_1C comes first here, so the overwrite controller passed in ShowData also governs
            ' it.
            m_resultNumericEditorsFuhyo4_2 = New JalnorexResultNumericEditor() _
                           {txtFhyo4_2Kingaku1_1C, _
                           txtFhyo4_2Kingaku1A, txtFhyo4_2Kingaku1B, txtFhyo4_2Kingaku1C}

        Else


            '個人事業者かつ農業の場合は計算対象外
            '総額
            UIUtil.SetResultTextState(txtFhyo4_2Kingaku1_1C, UIUtil.TextState.None)
            ' Runs right after the text state is reset to None, so 1_1C is shown as an ordinary
            ' field before it is put into the plain array below.
            Me.SetFormat(Me.txtFhyo4_2Kingaku1_1C, True)

            '額合計
            m_numericEditorsFuhyo4_2 = New JalnorexNumericEditor() _
                               {txtFhyo4_2Kingaku1_1A, txtFhyo4_2Kingaku1_1B, txtFhyo4_2Kingaku1_1C, txtFhyo4_2Kingaku1_1X, txtFhyo4_2Kingaku1X}

            m_resultNumericEditorsFuhyo4_2 = New JalnorexResultNumericEditor() _
                          {txtFhyo4_2Kingaku1A, txtFhyo4_2Kingaku1B, txtFhyo4_2Kingaku1C}

        End If

        '納税額分課税売上がある場合は非表示にする
        m_disabledControlsByJigyoBunruiKubunTrue = New Control() _
            {txtFhyo5_2Shiireritsu, txtFhyo5_2Kingaku5A, txtFhyo5_2Kingaku5B, _
             txtFhyo5_2Kingaku5C, txtFhyo5_2Kingaku5X}

        ' Covers every editor of rows 6 to 37, including the row 37 formula editor, so these rows
        ' take no input or load when JigyobunruiKbn is False.
        m_disabledControlsByJigyoBunruiKubunFalse = _
                New Control() _
                    {txtFhyo5_2Kingaku6A, txtFhyo5_2Kingaku6B, txtFhyo5_2Kingaku6C, txtFhyo5_2Kingaku6X, _
                    txtFhyo5_2Kingaku7A, txtFhyo5_2Kingaku7B, txtFhyo5_2Kingaku7C, txtFhyo5_2Kingaku7X, _
                    txtFhyo5_2Kingaku8A, txtFhyo5_2Kingaku8B, txtFhyo5_2Kingaku8C, txtFhyo5_2Kingaku8X, _
                    txtFhyo5_2Kingaku9A, txtFhyo5_2Kingaku9B, txtFhyo5_2Kingaku9C, txtFhyo5_2Kingaku9X, _
                    txtFhyo5_2Kingaku10A, txtFhyo5_2Kingaku10B, txtFhyo5_2Kingaku10C, txtFhyo5_2Kingaku10X, _
                    txtFhyo5_2Kingaku11A, txtFhyo5_2Kingaku11B, txtFhyo5_2Kingaku11C, txtFhyo5_2Kingaku11X, _
                    txtFhyo5_2Kingaku12A, txtFhyo5_2Kingaku12B, txtFhyo5_2Kingaku12C, txtFhyo5_2Kingaku12X, _
                    txtFhyo5_2Kingaku13A, txtFhyo5_2Kingaku13B, txtFhyo5_2Kingaku13C, txtFhyo5_2Kingaku13X, _
                    txtFhyo5_2Kingaku14A, txtFhyo5_2Kingaku14B, txtFhyo5_2Kingaku14C, txtFhyo5_2Kingaku14X, _
                    txtFhyo5_2Kingaku15A, txtFhyo5_2Kingaku15B, txtFhyo5_2Kingaku15C, txtFhyo5_2Kingaku15X, _
                    txtFhyo5_2Kingaku16A, txtFhyo5_2Kingaku16B, txtFhyo5_2Kingaku16C, txtFhyo5_2Kingaku16X, _
                    txtFhyo5_2Kingaku17A, txtFhyo5_2Kingaku17B, txtFhyo5_2Kingaku17C, txtFhyo5_2Kingaku17X, _
                    txtFhyo5_2Kingaku18A, txtFhyo5_2Kingaku18B, txtFhyo5_2Kingaku18C, txtFhyo5_2Kingaku18X, _
                    txtFhyo5_2Kingaku19A, txtFhyo5_2Kingaku19B, txtFhyo5_2Kingaku19C, txtFhyo5_2Kingaku19X, _
                    txtFhyo5_2Kingaku20A, txtFhyo5_2Kingaku20B, txtFhyo5_2Kingaku20C, txtFhyo5_2Kingaku20X, _
                    txtFhyo5_2Kingaku21A, txtFhyo5_2Kingaku21B, txtFhyo5_2Kingaku21C, txtFhyo5_2Kingaku21X, _
                    txtFhyo5_2Kingaku22A, txtFhyo5_2Kingaku22B, txtFhyo5_2Kingaku22C, txtFhyo5_2Kingaku22X, _
                    txtFhyo5_2Kingaku23A, txtFhyo5_2Kingaku23B, txtFhyo5_2Kingaku23C, txtFhyo5_2Kingaku23X, _
                    txtFhyo5_2Kingaku24A, txtFhyo5_2Kingaku24B, txtFhyo5_2Kingaku24C, txtFhyo5_2Kingaku24X, _
                    txtFhyo5_2Kingaku25A, txtFhyo5_2Kingaku25B, txtFhyo5_2Kingaku25C, txtFhyo5_2Kingaku25X, _
                    txtFhyo5_2Kingaku26A, txtFhyo5_2Kingaku26B, txtFhyo5_2Kingaku26C, txtFhyo5_2Kingaku26X, _
                    txtFhyo5_2Kingaku27A, txtFhyo5_2Kingaku27B, txtFhyo5_2Kingaku27C, txtFhyo5_2Kingaku27X, _
                    txtFhyo5_2Kingaku28A, txtFhyo5_2Kingaku28B, txtFhyo5_2Kingaku28C, txtFhyo5_2Kingaku28X, _
                    txtFhyo5_2Kingaku29A, txtFhyo5_2Kingaku29B, txtFhyo5_2Kingaku29C, txtFhyo5_2Kingaku29X, _
                    txtFhyo5_2Kingaku30A, txtFhyo5_2Kingaku30B, txtFhyo5_2Kingaku30C, txtFhyo5_2Kingaku30X, _
                    txtFhyo5_2Kingaku31A, txtFhyo5_2Kingaku31B, txtFhyo5_2Kingaku31C, txtFhyo5_2Kingaku31X, _
                    txtFhyo5_2Kingaku32A, txtFhyo5_2Kingaku32B, txtFhyo5_2Kingaku32C, txtFhyo5_2Kingaku32X, _
                    txtFhyo5_2Kingaku33A, txtFhyo5_2Kingaku33B, txtFhyo5_2Kingaku33C, txtFhyo5_2Kingaku33X, _
                    txtFhyo5_2Kingaku34A, txtFhyo5_2Kingaku34B, txtFhyo5_2Kingaku34C, txtFhyo5_2Kingaku34X, _
                    txtFhyo5_2Kingaku35A, txtFhyo5_2Kingaku35B, txtFhyo5_2Kingaku35C, txtFhyo5_2Kingaku35X, _
                    txtFhyo5_2Kingaku36A, txtFhyo5_2Kingaku36B, txtFhyo5_2Kingaku36C, txtFhyo5_2Kingaku36X, _
                    txtFhyo5_2Keisanshiki37X, txtFhyo5_2Kingaku37A, txtFhyo5_2Kingaku37B, txtFhyo5_2Kingaku37C, txtFhyo5_2Kingaku37X}

    End Sub

#End Region

#Region "補助関数"

    ''' <summary>
    ''' 下部事業者の簡易簡易課税仕入率表示用文字列を取得する
    ''' </summary>
    ''' <param name="komonsakiInfoRow">顧問先情報行</param>
    ''' <returns>下部事業者の簡易簡易課税仕入率表示用文字列</returns>
    ''' <remarks></remarks>
    Private Function GetMinashiShiireZeiritsuString(ByVal komonsakiInfoRow As M_CmmKomonsakiInfoRow) As String


        ' The empty string is the result whenever the rate cannot be derived, including whenever
        ' JigyobunruiKbn is True.
        Dim minashiShiireZeiritsu As String = String.Empty

        ' When JigyobunruiKbn is True the rate box is in the disabled array anyway, so no rate
        ' text is built for it.
        If Not komonsakiInfoRow.JigyobunruiKbn Then

            ' If all four calculated values of row 5 are zero, nothing is computed and the empty
            ' string is returned; one non-zero value is enough to derive a rate.
            If txtFhyo5_2Kingaku5A.CalculateValue = 0 _
                AndAlso txtFhyo5_2Kingaku5B.CalculateValue = 0 _
                AndAlso txtFhyo5_2Kingaku5C.CalculateValue = 0 _
                AndAlso txtFhyo5_2Kingaku5X.CalculateValue = 0 Then

            Else
                ' Declared outside the loop so its value can still be tested after the loop ends.
                Dim i As Integer
                ' Checks the client row columns JigyoKbn1 to JigyoKbn6 in order, and the first one
                ' set wins. Example: JigyoKbn1 and JigyoKbn2 False and JigyoKbn3 True give
                ' GetName(3).
                For i = 1 To 6      'システム管理マスター「分割入力あり」

                    ' NBool turns the raw column value into a Boolean before the test.
                    If NullReplace.NBool(komonsakiInfoRow(String.Format("JigyoKbn{0}", i))) Then

                        minashiShiireZeiritsu _
                            = ShzCommon.MinashiKbn.GetName(i)

                        ' Leaving early keeps i at the matching index, so the fallback test below
                        ' is skipped.
                        Exit For

                    End If

                Next

                ' A For loop that runs to its end leaves i at 7, so this is reached only when none
                ' of the six flags is set.
                If i > 6 Then

                    ' The fallback name is looked up with the text "2", while matches inside the
                    ' loop use the integer index.
                    minashiShiireZeiritsu _
                         = ShzCommon.MinashiKbn.GetName("2")
                End If

            End If

        End If

        ' Either the empty string or a name from ShzCommon.MinashiKbn; ShowData places it directly
        ' in the rate box.
        Return minashiShiireZeiritsu

    End Function

#End Region

#Region "オーバーライドメソッド"

    ''' <summary>
    ''' ページをチェックする
    ''' </summary>
    ''' <returns>エラーがある場合、true</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean
        ' Validate returns True when validation succeeds, so negating it gives True on error,
        ' which is what PageCheck's callers expect.
        Return Not Me.Validate()
    End Function

    ''' <summary>
    ''' データを画面に表示する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub ShowData()

        '＜様式5-2＞
        Dim r As Shz10PerFhyo5_2KaniData.T_Shz10PerFhyo5_2KaniRow = CommonDS.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)
        ' The form 5-2 result editors get the disabled array and the overwrite controller, so
        ' auto-calculated values the user may overwrite are shown through that controller.
        Me.ShowDataToJalnorexResultNumericEditor(r, Me.m_resultNumericEditors, Me.m_currentDisabledControls, Me.m_overWriteControler)
        ' The plain form 5-2 editors get the same disabled array, so only one of the two row
        ' groups is active.
        Me.ShowDataToJalnorexNumericEditor(r, Me.m_numericEditors, Me.m_currentDisabledControls)

        ' Rebuilt on every load from the current row 5 values and client flags; SetData does not
        ' save it.
        Me.txtFhyo5_2Shiireritsu.DBValue = _
            Me.GetMinashiShiireZeiritsuString(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0))

        ' '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' ＜様式4-2＞
        ' '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim r2 As Shz10PerFhyo4_2KaniData.T_Shz10PerFhyo4_2KaniRow = CommonDS.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0)
        ' No disabled array is passed for form 4-2, so its row 1 editors stay active whatever
        ' JigyobunruiKbn is.
        Me.ShowDataToJalnorexNumericEditor(r2, m_numericEditorsFuhyo4_2)
        ' Shares the overwrite controller used for form 5-2.
        Me.ShowDataToJalnorexResultNumericEditor(r2, m_resultNumericEditorsFuhyo4_2, Me.m_overWriteControler)

    End Sub

    ''' <summary>
    ''' 画面の入力データをデータ行にセットする
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' ＜様式5-2＞
        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim r As Shz10PerFhyo5_2KaniData.T_Shz10PerFhyo5_2KaniRow = CommonDS.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)

        ' Writes back with the same disabled array used on load, so the two sides stay matched.
        Me.SetDataFromJalnorexResultNumericEditor(r, Me.m_resultNumericEditors, Me.m_currentDisabledControls)
        ' If JigyobunruiKbn changed between Initialize and this call, the arrays no longer match
        ' it, because the disabled array is picked only once, in Initialize.
        Me.SetDataFromJalnorexNumericEditor(r, Me.m_numericEditors, Me.m_currentDisabledControls)

        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' ＜様式4-2＞
        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim r2 As Shz10PerFhyo4_2KaniData.T_Shz10PerFhyo4_2KaniRow = CommonDS.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0)

        ' Which editors are saved here depends on the branch DefineForm took, so 1_1C is saved
        ' through exactly one of these two calls.
        Me.SetDataFromJalnorexNumericEditor(r2, Me.m_numericEditorsFuhyo4_2)
        ' Unlike on load, no overwrite controller is passed when result editors are saved.
        Me.SetDataFromJalnorexResultNumericEditor(r2, Me.m_resultNumericEditorsFuhyo4_2)

    End Sub

    ''' <summary>
    ''' TabPageを選択した後に処理する
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        ' The base handling runs before the scroll reset, so anything it does is followed by a
        ' return to the top.
        MyBase.PageAfterSelect()

        'Panelのオートスクロールを初期化
        Me.pnlBase.AutoScrollPosition = New Point(0, 0)

    End Sub

#End Region

    ''' <summary>
    ''' MyDisposed
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyDisposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Releases the overwrite controller and all editor arrays after disposal so they no longer
        ' refer to the disposed controls.
        m_overWriteControler = Nothing
        ' After this, calling ShowData or SetData would hand Nothing to the base-class helpers.
        m_numericEditors = Nothing
        m_numericEditorsFuhyo4_2 = Nothing
        m_resultNumericEditors = Nothing
        m_resultNumericEditorsFuhyo4_2 = Nothing
        ' The current array is cleared along with the two candidates it points to.
        m_currentDisabledControls = Nothing
        m_disabledControlsByJigyoBunruiKubunFalse = Nothing
        m_disabledControlsByJigyoBunruiKubunTrue = Nothing
    End Sub

End Class
