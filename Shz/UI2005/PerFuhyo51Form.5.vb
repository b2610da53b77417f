' Binds one page of a tree-input form to the first rows of the Shz10PerFhyo5_1Kani and
' Shz10PerFhyo4_1Kani tables. Initialize calls DefineForm, which groups the page's editors into
' lists and builds two alternative disabled-control lists. It then keeps one of those disabled
' lists according to the client row's JigyobunruiKbn flag. ShowData copies table values into the
' grouped editors and fills the Shiireritsu box from the row-5 values and JigyoKbn flags, and
' SetData copies the same editors back. The lists are shared state between these methods, so
' Initialize must run before either one, and the Disposed handler clears them.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Temp = Jalnorex.Ixvorio.Framework.Report.Engine
Imports Shz = Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase

#Region "フォーム定義"

    ''' <summary>
    ''' 画面初期処理（フォーム定義）
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' DefineForm has to run first because it creates both disabled-control lists; without it
        ' the If on the next line would choose between two Nothing references.
        DefineForm()
        ' When the first M_CmmKomonsakiInfo row has JigyobunruiKbn True, the disabled set is the
        ' Shiireritsu box plus row 5 (X/D/E/F). When it is False, the set is rows 6 to 37 with
        ' their Wariai boxes and Keisanshiki37F. ShowData and SetData pass this list to every 5-1
        ' helper call.
        m_currentDisabledControls = If(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn, m_disabledControlsByJigyoBunruiKubunTrue, m_disabledControlsByJigyoBunruiKubunFalse)
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     フォーム定義します。
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub DefineForm()

        'メインフォームよりパラメータを取得
        Dim strSyusyoku As String

        ' CType throws if ParentForm is not a frmShzTreeInputBase. If ParentForm is Nothing,
        ' reading DataHolder fails.
        Dim holder As DataHolder = CType(ParentForm, frmShzTreeInputBase).DataHolder
        If Not holder Is Nothing Then
            ' The holder is cast to GeneralDataHolder and only element 0 is read. When the holder
            ' is Nothing, strSyusyoku stays Nothing, so the "1" test further down is False and one
            ' of the Else layouts is used.
            strSyusyoku = Convert.ToString(CType(holder, GeneralDataHolder).GeneralData(0))
        End If

        '入力部品よりコントロール取得------------------------------------------------------------
        m_resultNumericEditors = New JalnorexResultNumericEditor() _
            {txtFhyo5_1Kingaku1D _
           , txtFhyo5_1Kingaku1E _
           , txtFhyo5_1Kingaku6D _
           , txtFhyo5_1Kingaku6E _
           , txtFhyo5_1Kingaku7FWariai _
           , txtFhyo5_1Kingaku8FWariai _
           , txtFhyo5_1Kingaku9FWariai _
           , txtFhyo5_1Kingaku10FWariai _
           , txtFhyo5_1Kingaku11FWariai _
           , txtFhyo5_1Kingaku12FWariai _
           , txtFhyo5_1Kingaku14D _
           , txtFhyo5_1Kingaku14E _
           , txtFhyo5_1Kingaku15D _
           , txtFhyo5_1Kingaku15E _
           , txtFhyo5_1Kingaku16D _
           , txtFhyo5_1Kingaku16E _
           , txtFhyo5_1Kingaku17D _
           , txtFhyo5_1Kingaku17E _
           , txtFhyo5_1Kingaku18D _
           , txtFhyo5_1Kingaku18E _
           , txtFhyo5_1Kingaku19D _
           , txtFhyo5_1Kingaku19E _
           , txtFhyo5_1Kingaku20D _
           , txtFhyo5_1Kingaku20E _
           , txtFhyo5_1Kingaku21D _
           , txtFhyo5_1Kingaku21E _
           , txtFhyo5_1Kingaku22D _
           , txtFhyo5_1Kingaku22E _
           , txtFhyo5_1Kingaku23D _
           , txtFhyo5_1Kingaku23E _
           , txtFhyo5_1Kingaku24D _
           , txtFhyo5_1Kingaku24E _
           , txtFhyo5_1Kingaku25D _
           , txtFhyo5_1Kingaku25E _
           , txtFhyo5_1Kingaku26D _
           , txtFhyo5_1Kingaku26E _
           , txtFhyo5_1Kingaku27D _
           , txtFhyo5_1Kingaku27E _
           , txtFhyo5_1Kingaku28D _
           , txtFhyo5_1Kingaku28E _
           , txtFhyo5_1Kingaku29D _
           , txtFhyo5_1Kingaku29E _
           , txtFhyo5_1Kingaku30D _
           , txtFhyo5_1Kingaku30E _
           , txtFhyo5_1Kingaku31D _
           , txtFhyo5_1Kingaku31E _
           , txtFhyo5_1Kingaku32D _
           , txtFhyo5_1Kingaku32E _
           , txtFhyo5_1Kingaku33D _
           , txtFhyo5_1Kingaku33E _
           , txtFhyo5_1Kingaku34D _
           , txtFhyo5_1Kingaku34E _
           , txtFhyo5_1Kingaku35D _
           , txtFhyo5_1Kingaku35E _
           , txtFhyo5_1Kingaku36D _
           , txtFhyo5_1Kingaku36E _
           , txtFhyo5_1Keisanshiki37F _
           , txtFhyo5_1Kingaku37D _
           , txtFhyo5_1Kingaku37E _
        }

        ' These are the 5-1 editors handled by the plain numeric show/set helpers. All four row-5
        ' boxes are in this list, and those are the boxes GetMinashiShiireZeiritsuString reads
        ' later in ShowData.
        m_numericEditors = New JalnorexNumericEditor() _
            {txtFhyo5_1Kingaku1X _
            , txtFhyo5_1Kingaku1F _
            , txtFhyo5_1Kingaku2X _
            , txtFhyo5_1Kingaku2D _
            , txtFhyo5_1Kingaku2E _
            , txtFhyo5_1Kingaku2F _
            , txtFhyo5_1Kingaku3X _
            , txtFhyo5_1Kingaku3D _
            , txtFhyo5_1Kingaku3E _
            , txtFhyo5_1Kingaku3F _
            , txtFhyo5_1Kingaku4X _
            , txtFhyo5_1Kingaku4D _
            , txtFhyo5_1Kingaku4E _
            , txtFhyo5_1Kingaku4F _
            , txtFhyo5_1Kingaku5X _
            , txtFhyo5_1Kingaku5D _
            , txtFhyo5_1Kingaku5E _
            , txtFhyo5_1Kingaku5F _
            , txtFhyo5_1Kingaku6X _
            , txtFhyo5_1Kingaku6F _
            , txtFhyo5_1Kingaku7X _
            , txtFhyo5_1Kingaku7D _
            , txtFhyo5_1Kingaku7E _
            , txtFhyo5_1Kingaku7F _
            , txtFhyo5_1Kingaku8X _
            , txtFhyo5_1Kingaku8D _
            , txtFhyo5_1Kingaku8E _
            , txtFhyo5_1Kingaku8F _
            , txtFhyo5_1Kingaku9X _
            , txtFhyo5_1Kingaku9D _
            , txtFhyo5_1Kingaku9E _
            , txtFhyo5_1Kingaku9F _
            , txtFhyo5_1Kingaku10X _
            , txtFhyo5_1Kingaku10D _
            , txtFhyo5_1Kingaku10E _
            , txtFhyo5_1Kingaku10F _
            , txtFhyo5_1Kingaku11X _
            , txtFhyo5_1Kingaku11D _
            , txtFhyo5_1Kingaku11E _
            , txtFhyo5_1Kingaku11F _
            , txtFhyo5_1Kingaku12X _
            , txtFhyo5_1Kingaku12D _
            , txtFhyo5_1Kingaku12E _
            , txtFhyo5_1Kingaku12F _
            , txtFhyo5_1Kingaku13X _
            , txtFhyo5_1Kingaku13D _
            , txtFhyo5_1Kingaku13E _
            , txtFhyo5_1Kingaku13F _
            , txtFhyo5_1Kingaku14X _
            , txtFhyo5_1Kingaku14F _
            , txtFhyo5_1Kingaku15X _
            , txtFhyo5_1Kingaku15F _
            , txtFhyo5_1Kingaku16X _
            , txtFhyo5_1Kingaku16F _
            , txtFhyo5_1Kingaku17X _
            , txtFhyo5_1Kingaku17F _
            , txtFhyo5_1Kingaku18X _
            , txtFhyo5_1Kingaku18F _
            , txtFhyo5_1Kingaku19X _
            , txtFhyo5_1Kingaku19F _
            , txtFhyo5_1Kingaku20X _
            , txtFhyo5_1Kingaku20F _
            , txtFhyo5_1Kingaku21X _
            , txtFhyo5_1Kingaku21F _
            , txtFhyo5_1Kingaku22X _
            , txtFhyo5_1Kingaku22F _
            , txtFhyo5_1Kingaku23X _
            , txtFhyo5_1Kingaku23F _
            , txtFhyo5_1Kingaku24X _
            , txtFhyo5_1Kingaku24F _
            , txtFhyo5_1Kingaku25X _
            , txtFhyo5_1Kingaku25F _
            , txtFhyo5_1Kingaku26X _
            , txtFhyo5_1Kingaku26F _
            , txtFhyo5_1Kingaku27X _
            , txtFhyo5_1Kingaku27F _
            , txtFhyo5_1Kingaku28X _
            , txtFhyo5_1Kingaku28F _
            , txtFhyo5_1Kingaku29X _
            , txtFhyo5_1Kingaku29F _
            , txtFhyo5_1Kingaku30X _
            , txtFhyo5_1Kingaku30F _
            , txtFhyo5_1Kingaku31X _
            , txtFhyo5_1Kingaku31F _
            , txtFhyo5_1Kingaku32X _
            , txtFhyo5_1Kingaku32F _
            , txtFhyo5_1Kingaku33X _
            , txtFhyo5_1Kingaku33F _
            , txtFhyo5_1Kingaku34X _
            , txtFhyo5_1Kingaku34F _
            , txtFhyo5_1Kingaku35X _
            , txtFhyo5_1Kingaku35F _
            , txtFhyo5_1Kingaku36X _
            , txtFhyo5_1Kingaku36F _
            , txtFhyo5_1Kingaku37X _
            , txtFhyo5_1Kingaku37F _
            }

        'キーマトリクスのコントロールの状態が特例適用
        m_KeigenTokurei5_1Kbn = CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn

        ' Chooses one of three groupings for the Fuhyo 4-1 boxes. The first branch needs
        ' strSyusyoku to be "1" and m_HojinKojinKbn to be True. Otherwise the choice depends on
        ' m_KeigenTokurei5_1Kbn, which was read from the first T_ShzBase row just above.
        If "1".Equals(strSyusyoku) AndAlso m_HojinKojinKbn Then
            ' In this layout the X and F columns of rows 1_1 and 1 go through the plain numeric
            ' helpers.
            m_numericEditorsFuhyo4_1 = New JalnorexNumericEditor() _
                {txtFhyo4_1Kingaku1_1X _
                , txtFhyo4_1Kingaku1_1F _
                , txtFhyo4_1Kingaku1X _
                , txtFhyo4_1Kingaku1F _
                }

            ' All four D/E boxes, including 1_1D and 1_1E, go through the result helpers and the
            ' overwrite controller in this layout.
            m_resultNumericEditorsFuhyo4_1 = New JalnorexResultNumericEditor() _
                {txtFhyo4_1Kingaku1_1D _
                , txtFhyo4_1Kingaku1_1E _
                , txtFhyo4_1Kingaku1D _
                , txtFhyo4_1Kingaku1E _
                }
        Else
            ' This path is taken only when the first branch was not and KeigenTokurei5_1Kbn is
            ' False. Here 1_1D and 1_1E are set to DefaultProcessing, reformatted by SetFormat,
            ' and moved from the result list into the plain numeric list.
            If Not m_KeigenTokurei5_1Kbn Then
                UIUtil.SetResultTextState(txtFhyo4_1Kingaku1_1D, UIUtil.TextState.DefaultProcessing)
                UIUtil.SetResultTextState(txtFhyo4_1Kingaku1_1E, UIUtil.TextState.DefaultProcessing)

                SetFormat(txtFhyo4_1Kingaku1_1D, True)
                SetFormat(txtFhyo4_1Kingaku1_1E, True)

                ' Six editors in this case: rows 1_1 X/D/E/F and rows 1 X/F.
                m_numericEditorsFuhyo4_1 = New JalnorexNumericEditor() _
                    {txtFhyo4_1Kingaku1_1X _
                    , txtFhyo4_1Kingaku1_1D _
                    , txtFhyo4_1Kingaku1_1E _
                    , txtFhyo4_1Kingaku1_1F _
                    , txtFhyo4_1Kingaku1X _
                    , txtFhyo4_1Kingaku1F _
                    }

                ' Only row 1 D and E remain result editors in this layout.
                m_resultNumericEditorsFuhyo4_1 = New JalnorexResultNumericEditor() _
                    {txtFhyo4_1Kingaku1D _
                    , txtFhyo4_1Kingaku1E _
                    }
            Else
                ' With KeigenTokurei5_1Kbn True, the grouping matches the first branch exactly:
                ' X/F as plain numeric editors, and all D/E boxes as result editors.
                m_numericEditorsFuhyo4_1 = New JalnorexNumericEditor() _
                    {txtFhyo4_1Kingaku1_1X _
                    , txtFhyo4_1Kingaku1_1F _
                    , txtFhyo4_1Kingaku1X _
                    , txtFhyo4_1Kingaku1F _
                    }

                m_resultNumericEditorsFuhyo4_1 = New JalnorexResultNumericEditor() _
                    {txtFhyo4_1Kingaku1_1D _
                    , txtFhyo4_1Kingaku1_1E _
                    , txtFhyo4_1Kingaku1D _
                    , txtFhyo4_1Kingaku1E _
                    }
            End If

        End If

        ' This list is used when JigyobunruiKbn is True. It holds the Shiireritsu box and the four
        ' row-5 boxes.
        m_disabledControlsByJigyoBunruiKubunTrue = New Control() _
            { _
            txtFhyo5_1Shiireritsu _
            , txtFhyo5_1Kingaku5X _
            , txtFhyo5_1Kingaku5D _
            , txtFhyo5_1Kingaku5E _
            , txtFhyo5_1Kingaku5F _
            }

        ' This list is used when JigyobunruiKbn is False. It holds every column of rows 6 to 37,
        ' the Wariai boxes of rows 7 to 12, and Keisanshiki37F. Row 5 and Shiireritsu stay enabled
        ' in this case.
        m_disabledControlsByJigyoBunruiKubunFalse = New Control() _
            { _
            txtFhyo5_1Kingaku6X _
            , txtFhyo5_1Kingaku6D _
            , txtFhyo5_1Kingaku6E _
            , txtFhyo5_1Kingaku6F _
            , txtFhyo5_1Kingaku7X _
            , txtFhyo5_1Kingaku7D _
            , txtFhyo5_1Kingaku7E _
            , txtFhyo5_1Kingaku7F _
            , txtFhyo5_1Kingaku7FWariai _
            , txtFhyo5_1Kingaku8X _
            , txtFhyo5_1Kingaku8D _
            , txtFhyo5_1Kingaku8E _
            , txtFhyo5_1Kingaku8F _
            , txtFhyo5_1Kingaku8FWariai _
            , txtFhyo5_1Kingaku9X _
            , txtFhyo5_1Kingaku9D _
            , txtFhyo5_1Kingaku9E _
            , txtFhyo5_1Kingaku9F _
            , txtFhyo5_1Kingaku9FWariai _
            , txtFhyo5_1Kingaku10X _
            , txtFhyo5_1Kingaku10D _
            , txtFhyo5_1Kingaku10E _
            , txtFhyo5_1Kingaku10F _
            , txtFhyo5_1Kingaku10FWariai _
            , txtFhyo5_1Kingaku11X _
            , txtFhyo5_1Kingaku11D _
            , txtFhyo5_1Kingaku11E _
            , txtFhyo5_1Kingaku11F _
            , txtFhyo5_1Kingaku11FWariai _
            , txtFhyo5_1Kingaku12X _
            , txtFhyo5_1Kingaku12D _
            , txtFhyo5_1Kingaku12E _
            , txtFhyo5_1Kingaku12F _
            , txtFhyo5_1Kingaku12FWariai _
            , txtFhyo5_1Kingaku13X _
            , txtFhyo5_1Kingaku13D _
            , txtFhyo5_1Kingaku13E _
            , txtFhyo5_1Kingaku13F _
            , txtFhyo5_1Kingaku14X _
            , txtFhyo5_1Kingaku14D _
            , txtFhyo5_1Kingaku14E _
            , txtFhyo5_1Kingaku14F _
            , txtFhyo5_1Kingaku15X _
            , txtFhyo5_1Kingaku15D _
            , txtFhyo5_1Kingaku15E _
            , txtFhyo5_1Kingaku15F _
            , txtFhyo5_1Kingaku16X _
            , txtFhyo5_1Kingaku16D _
            , txtFhyo5_1Kingaku16E _
            , txtFhyo5_1Kingaku16F _
            , txtFhyo5_1Kingaku17X _
            , txtFhyo5_1Kingaku17D _
            , txtFhyo5_1Kingaku17E _
            , txtFhyo5_1Kingaku17F _
            , txtFhyo5_1Kingaku18X _
            , txtFhyo5_1Kingaku18D _
            , txtFhyo5_1Kingaku18E _
            , txtFhyo5_1Kingaku18F _
            , txtFhyo5_1Kingaku19X _
            , txtFhyo5_1Kingaku19D _
            , txtFhyo5_1Kingaku19E _
            , txtFhyo5_1Kingaku19F _
            , txtFhyo5_1Kingaku20X _
            , txtFhyo5_1Kingaku20D _
            , txtFhyo5_1Kingaku20E _
            , txtFhyo5_1Kingaku20F _
            , txtFhyo5_1Kingaku21X _
            , txtFhyo5_1Kingaku21D _
            , txtFhyo5_1Kingaku21E _
            , txtFhyo5_1Kingaku21F _
            , txtFhyo5_1Kingaku22X _
            , txtFhyo5_1Kingaku22D _
            , txtFhyo5_1Kingaku22E _
            , txtFhyo5_1Kingaku22F _
            , txtFhyo5_1Kingaku23X _
            , txtFhyo5_1Kingaku23D _
            , txtFhyo5_1Kingaku23E _
            , txtFhyo5_1Kingaku23F _
            , txtFhyo5_1Kingaku24X _
            , txtFhyo5_1Kingaku24D _
            , txtFhyo5_1Kingaku24E _
            , txtFhyo5_1Kingaku24F _
            , txtFhyo5_1Kingaku25X _
            , txtFhyo5_1Kingaku25D _
            , txtFhyo5_1Kingaku25E _
            , txtFhyo5_1Kingaku25F _
            , txtFhyo5_1Kingaku26X _
            , txtFhyo5_1Kingaku26D _
            , txtFhyo5_1Kingaku26E _
            , txtFhyo5_1Kingaku26F _
            , txtFhyo5_1Kingaku27X _
            , txtFhyo5_1Kingaku27D _
            , txtFhyo5_1Kingaku27E _
            , txtFhyo5_1Kingaku27F _
            , txtFhyo5_1Kingaku28X _
            , txtFhyo5_1Kingaku28D _
            , txtFhyo5_1Kingaku28E _
            , txtFhyo5_1Kingaku28F _
            , txtFhyo5_1Kingaku29X _
            , txtFhyo5_1Kingaku29D _
            , txtFhyo5_1Kingaku29E _
            , txtFhyo5_1Kingaku29F _
            , txtFhyo5_1Kingaku30X _
            , txtFhyo5_1Kingaku30D _
            , txtFhyo5_1Kingaku30E _
            , txtFhyo5_1Kingaku30F _
            , txtFhyo5_1Kingaku31X _
            , txtFhyo5_1Kingaku31D _
            , txtFhyo5_1Kingaku31E _
            , txtFhyo5_1Kingaku31F _
            , txtFhyo5_1Kingaku32X _
            , txtFhyo5_1Kingaku32D _
            , txtFhyo5_1Kingaku32E _
            , txtFhyo5_1Kingaku32F _
            , txtFhyo5_1Kingaku33X _
            , txtFhyo5_1Kingaku33D _
            , txtFhyo5_1Kingaku33E _
            , txtFhyo5_1Kingaku33F _
            , txtFhyo5_1Kingaku34X _
            , txtFhyo5_1Kingaku34D _
            , txtFhyo5_1Kingaku34E _
            , txtFhyo5_1Kingaku34F _
            , txtFhyo5_1Kingaku35X _
            , txtFhyo5_1Kingaku35D _
            , txtFhyo5_1Kingaku35E _
            , txtFhyo5_1Kingaku35F _
            , txtFhyo5_1Kingaku36X _
            , txtFhyo5_1Kingaku36D _
            , txtFhyo5_1Kingaku36E _
            , txtFhyo5_1Kingaku36F _
            , txtFhyo5_1Keisanshiki37F _
            , txtFhyo5_1Kingaku37X _
            , txtFhyo5_1Kingaku37D _
            , txtFhyo5_1Kingaku37E _
            , txtFhyo5_1Kingaku37F _
            }


    End Sub

#End Region

#Region "メンバー"

    '非連動コントロール

#End Region

#Region "取得用メソッド"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     見なし仕入税額の該当文字列を取得する
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Function GetMinashiShiireZeiritsuString(ByVal komonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow) As String

        ' The empty string is what the method returns when JigyobunruiKbn is True or when row 5
        ' holds no amounts.
        Dim value As String = String.Empty

        '事業区分が"1"の場合の処理
        If Not komonsakiInfoRow.JigyobunruiKbn Then

            ' When the X, D, E and F values of row 5 are all 0, the box is left blank and the
            ' JigyoKbn flags are not read at all.
            If txtFhyo5_1Kingaku5X.CalculateValue = 0 _
                AndAlso txtFhyo5_1Kingaku5D.CalculateValue = 0 _
                AndAlso txtFhyo5_1Kingaku5E.CalculateValue = 0 _
                AndAlso txtFhyo5_1Kingaku5F.CalculateValue = 0 Then
                Return value
            End If

            '事業の種類が選択されている事業の中から該当する事業区分を準備
            Dim i As Integer = 1
            ' The loop checks the columns JigyoKbn1 to JigyoKbn6 in order and stops at the first
            ' one whose NBool value is True. For example, with JigyoKbn1 and JigyoKbn2 False and
            ' both JigyoKbn3 and JigyoKbn5 True, it exits with i = 3 and the result is
            ' MinashiKbn.GetName(3); later flags are not considered.
            Do

                '該当する事業区分が選択されていたら文字列を取得
                If NullReplace.NBool(komonsakiInfoRow(String.Format("JigyoKbn{0}", i))) = True Then
                    value = ShzCommon.MinashiKbn.GetName(i)
                    Exit Do
                End If

                i += 1

            Loop Until i > 6

            ' After the loop, i is greater than 6 only if none of the six flags was True, because
            ' a match exits with i between 1 and 6. In that case the name for "2" is used.
            If i > 6 Then
                '2種類以上のため該当するマスタの区分を取得（2で固定）
                value = ShzCommon.MinashiKbn.GetName("2")

            End If
        End If

        Return value

    End Function

#End Region

#Region "入力チェック用メソッド"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     全入力行が未入力かをチェックする。
    ''' </summary>
    ''' <returns>入力チェックの結果</returns>
    ''' --------------------------------------------------------------------------------
    Protected Overrides Function PageCheck() As Boolean
        ' The result of Validate is inverted, so PageCheck returns True when Validate reports a
        ' failed validation and False when it succeeds.
        Return Not Me.Validate()
    End Function

#End Region

#Region "システムメソッド(オーバーライド)"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     実データを表示します。
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Friend Overrides Sub ShowData()
        ' Only the first row of each table is read or written, so each table must already hold at
        ' least one row.
        Dim row As Shz10PerFhyo5_1KaniData.T_Shz10PerFhyo5_1KaniRow = _
            CommonDS.Shz10PerFhyo5_1Kani.T_Shz10PerFhyo5_1Kani(0)

        '課税取引のマトリックス-----------------------------------------------
        ShowDataToJalnorexResultNumericEditor(row, m_resultNumericEditors, _
                                            m_currentDisabledControls, m_overWriteControler)

        '事業区分別（特定課税仕入れを含む）------------------------------------
        ShowDataToJalnorexNumericEditor(row, m_numericEditors, m_currentDisabledControls)

        '見なし仕入率
        Me.txtFhyo5_1Shiireritsu.DBValue = GetMinashiShiireZeiritsuString(CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0))

        '付表4-1（参照）-----------------------------------------------------
        Dim row41 As Shz10PerFhyo4_1KaniData.T_Shz10PerFhyo4_1KaniRow = _
            CommonDS.Shz10PerFhyo4_1Kani.T_Shz10PerFhyo4_1Kani(0)
        ' The 4-1 lists are shown without a disabled list. Which boxes get the result handling
        ' with m_overWriteControler depends on the layout DefineForm chose.
        ShowDataToJalnorexNumericEditor(row41, m_numericEditorsFuhyo4_1)
        ShowDataToJalnorexResultNumericEditor( _
            row41, m_resultNumericEditorsFuhyo4_1, m_overWriteControler)

    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     実データ格納処理を行います。
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Friend Overrides Sub SetData()

        ' SetData mirrors ShowData: it uses the same lists and the same disabled set, so changing
        ' a list in DefineForm affects loading and saving alike.
        Dim row As Shz10PerFhyo5_1KaniData.T_Shz10PerFhyo5_1KaniRow = _
             CommonDS.Shz10PerFhyo5_1Kani.T_Shz10PerFhyo5_1Kani(0)

        '課税取引のマトリックス-----------------------------------------------
        SetDataFromJalnorexResultNumericEditor(row, m_resultNumericEditors, m_currentDisabledControls)

        '事業区分別（特定課税仕入れを含む）------------------------------------
        SetDataFromJalnorexNumericEditor(row, m_numericEditors, m_currentDisabledControls)

        '付表4-1（参照）-----------------------------------------------------
        Dim row41 As Shz10PerFhyo4_1KaniData.T_Shz10PerFhyo4_1KaniRow = _
            CommonDS.Shz10PerFhyo4_1Kani.T_Shz10PerFhyo4_1Kani(0)
        ' Because DefineForm may move 1_1D and 1_1E between the two 4-1 lists, they are saved
        ' through whichever helper matches their layout.
        SetDataFromJalnorexNumericEditor(row41, m_numericEditorsFuhyo4_1)
        SetDataFromJalnorexResultNumericEditor(row41, m_resultNumericEditorsFuhyo4_1)

    End Sub

#Region "タブが選択された直後イベント"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     タブが選択された直後イベント
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Protected Overrides Sub PageAfterSelect()

        ' The base handling runs first, and then the panel is scrolled back to its top-left
        ' corner, so each visit to the tab starts at the top of the page.
        MyBase.PageAfterSelect()

        'スクロール位置をページ先頭に移動
        pnlBase.AutoScrollPosition = New Point(0, 0)

    End Sub

#End Region

#End Region

#Region "Disposed"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Disposed
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Disposed されたときに、解放し忘れているコントロール参照を解放します。
        m_overWriteControler = Nothing
        ' After Disposed, ShowData and SetData would find these lists set to Nothing.
        m_numericEditors = Nothing
        m_numericEditorsFuhyo4_1 = Nothing
        m_resultNumericEditors = Nothing
        m_resultNumericEditorsFuhyo4_1 = Nothing
        ' m_currentDisabledControls refers to one of the two lists cleared below it, so all three
        ' references are dropped together.
        m_currentDisabledControls = Nothing
        m_disabledControlsByJigyoBunruiKubunFalse = Nothing
        m_disabledControlsByJigyoBunruiKubunTrue = Nothing
    End Sub

#End Region

End Class
