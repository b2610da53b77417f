' Shows and edits the single 10% tax-base row (item amounts 1 to 23) and three
' transitional-measure flags from the shared dataset. ShowData fills the form: the flags come from
' the base row, most amounts are registered with shzOverWriteControler together with their
' override flags, and amounts 7, 10, 11, 17 and 20 are only displayed. SetData copies back only
' the registered amounts and their override flags. After the page is selected, SetEnabledControl
' enables or disables three labels from the tax category and the return-form style code, and the
' scroll position is reset to the top.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 10%課税標準額等
''' </summary>
Partial Public Class frmShz10PerKazeihyojun
    Inherits frmShz8PerTreePageBase

#Region "   宣言"

    'ＯＷ制御オブジェクト

#End Region

#Region "   プロパティ"

#Region "   データセットの参照"

    ''' <summary>
    ''' Each property reads CommonDS again on every access, so it always returns whichever table
    ''' CommonDS holds at that moment.
    ''' </summary>
    Private ReadOnly Property ShzBase() As ShzBaseData
        Get
            Return CommonDS.ShzBaseData
        End Get
    End Property

    Private ReadOnly Property ShzKomonsakiInfo() As ShzKomonsakiInfoData
        Get
            Return CommonDS.ShzKomonsakiInfoData
        End Get
    End Property

    Private ReadOnly Property Shz10PerKazeihyojun() As Shz10PerKazeihyojunData
        Get
            Return CommonDS.Shz10PerKazeihyojun
        End Get
    End Property

    Private ReadOnly Property Shz10PerShinkokushoIppan() As Shz10PerShinkokushoIppanData
        Get
            Return CommonDS.Shz10PerShinkokushoIppan
        End Get
    End Property

    Private ReadOnly Property Shz10PerShinkokushoKani() As Shz10PerShinkokushoKaniData
        Get
            Return CommonDS.Shz10PerShinkokushoKani
        End Get
    End Property

#End Region

#End Region

#Region "   メソッド"

#Region "データセットへの設定"

    ''' <summary>
    ''' 画面表示
    ''' </summary>
    Friend Overrides Sub ShowData()

        ' Reads the dataset directly rather than through ShzBase. Index 0 assumes the table
        ' already holds a row; an empty table makes the index throw.
        Dim Base As ShzBaseData.T_ShzBaseRow = CommonDS.ShzBaseData.T_ShzBase(0)

        ' Every amount on this page comes from this first row. SetData writes back to the same row
        ' index, so both methods act on one record.
        Dim row As Shz10PerKazeihyojunData.T_Shz10PerKazeihyojunRow = _
            Shz10PerKazeihyojun.T_Shz10PerKazeihyojun(0)

        '軽減税率の経過措置に関する経理方式変更チェック
        With Base
            ' The three checkboxes are only loaded here. SetData does not copy them back to Base.
            Me.chkKeigenTokurei5_1Kbn.Checked = .KeigenTokurei5_1Kbn
        End With
        With Base
            ' Each flag sits in its own With block but is assigned the same way as the one above.
            Me.chkKeigenTokurei5_2Kbn.Checked = .KeigenTokurei5_2Kbn
        End With
        With Base
            ' Items 7, 10, 11, 17 and 20 below are set through DBValue only and are not registered
            ' with the controller, so they stay display-only.
            Me.chkKeigenTokurei5_3Kbn.Checked = .KeigenTokurei5_3Kbn
        End With

        '1
        shzOverWriteControler.Add(Me.txtKingaku1, row.NKingaku1, row.NKingaku1, row.NKingaku1Kbn)
        '2
        shzOverWriteControler.Add(Me.txtKingaku2, row.NKingaku2, row.NKingaku2, row.NKingaku2Kbn)
        '3
        shzOverWriteControler.Add(Me.txtKingaku3, row.NKingaku3, row.NKingaku3, row.NKingaku3Kbn)
        '4
        shzOverWriteControler.Add(Me.txtKingaku4, row.NKingaku4, row.NKingaku4, row.NKingaku4Kbn)
        '5
        shzOverWriteControler.Add(Me.txtKingaku5, row.NKingaku5, row.NKingaku5, row.NKingaku5Kbn)
        '6
        shzOverWriteControler.Add(Me.txtKingaku6, row.NKingaku6, row.NKingaku6, row.NKingaku6Kbn)
        '7
        Me.txtKingaku7.DBValue = row.NKingaku7
        '8
        shzOverWriteControler.Add(Me.txtKingaku8, row.NKingaku8, row.NKingaku8, row.NKingaku8Kbn)
        '9
        shzOverWriteControler.Add(Me.txtKingaku9, row.NKingaku9, row.NKingaku9, row.NKingaku9Kbn)
        '10
        Me.txtKingaku10.DBValue = row.NKingaku10
        '11
        Me.txtKingaku11.DBValue = row.NKingaku11
        '12
        shzOverWriteControler.Add(Me.txtKingaku12, row.NKingaku12, row.NKingaku12, row.NKingaku12Kbn)
        '13
        shzOverWriteControler.Add(Me.txtKingaku13, row.NKingaku13, row.NKingaku13, row.NKingaku13Kbn)
        '14
        shzOverWriteControler.Add(Me.txtKingaku14, row.NKingaku14, row.NKingaku14, row.NKingaku14Kbn)
        '15
        shzOverWriteControler.Add(Me.txtKingaku15, row.NKingaku15, row.NKingaku15, row.NKingaku15Kbn)
        '16
        shzOverWriteControler.Add(Me.txtKingaku16, row.NKingaku16, row.NKingaku16, row.NKingaku16Kbn)
        '17
        Me.txtKingaku17.DBValue = row.NKingaku17
        '18
        shzOverWriteControler.Add(Me.txtKingaku18, row.NKingaku18, row.NKingaku18, row.NKingaku18Kbn)
        '19
        shzOverWriteControler.Add(Me.txtKingaku19, row.NKingaku19, row.NKingaku19, row.NKingaku19Kbn)
        '20
        Me.txtKingaku20.DBValue = row.NKingaku20
        '21
        shzOverWriteControler.Add(Me.txtKingaku21, row.NKingaku21, row.NKingaku21, row.NKingaku21Kbn)
        '22
        shzOverWriteControler.Add(Me.txtKingaku22, row.NKingaku22, row.NKingaku22, row.NKingaku22Kbn)
        '23
        shzOverWriteControler.Add(Me.txtKingaku23, row.NKingaku23, row.NKingaku23, row.NKingaku23Kbn)

    End Sub

    ''' <summary>
    ''' データセットへデータを設定します。
    ''' </summary>
    Friend Overrides Sub SetData()
        ' Must target the same row 0 that ShowData loaded, so each text box's value returns to the
        ' field it came from.
        Dim row As Shz10PerKazeihyojunData.T_Shz10PerKazeihyojunRow = _
            Shz10PerKazeihyojun.T_Shz10PerKazeihyojun(0)

        ' Each amount is stored with its IsOverWrite state in the matching Kbn column, so the
        ' override choice survives the next ShowData call.
        row.NKingaku1 = Me.txtKingaku1.DBValue
        row.NKingaku1Kbn = Me.txtKingaku1.IsOverWrite
        row.NKingaku2 = Me.txtKingaku2.DBValue
        row.NKingaku2Kbn = Me.txtKingaku2.IsOverWrite
        row.NKingaku3 = Me.txtKingaku3.DBValue
        row.NKingaku3Kbn = Me.txtKingaku3.IsOverWrite
        row.NKingaku4 = Me.txtKingaku4.DBValue
        row.NKingaku4Kbn = Me.txtKingaku4.IsOverWrite
        row.NKingaku5 = Me.txtKingaku5.DBValue
        row.NKingaku5Kbn = Me.txtKingaku5.IsOverWrite
        row.NKingaku6 = Me.txtKingaku6.DBValue
        row.NKingaku6Kbn = Me.txtKingaku6.IsOverWrite
        ' Item 7 is skipped because ShowData showed it without registering it, so its stored value
        ' is left unchanged.
        row.NKingaku8 = Me.txtKingaku8.DBValue
        row.NKingaku8Kbn = Me.txtKingaku8.IsOverWrite
        row.NKingaku9 = Me.txtKingaku9.DBValue
        row.NKingaku9Kbn = Me.txtKingaku9.IsOverWrite
        ' Items 10 and 11 are skipped for the same reason, since they were only displayed.
        row.NKingaku12 = Me.txtKingaku12.DBValue
        row.NKingaku12Kbn = Me.txtKingaku12.IsOverWrite
        row.NKingaku13 = Me.txtKingaku13.DBValue
        row.NKingaku13Kbn = Me.txtKingaku13.IsOverWrite
        row.NKingaku14 = Me.txtKingaku14.DBValue
        row.NKingaku14Kbn = Me.txtKingaku14.IsOverWrite
        row.NKingaku15 = Me.txtKingaku15.DBValue
        row.NKingaku15Kbn = Me.txtKingaku15.IsOverWrite
        row.NKingaku16 = Me.txtKingaku16.DBValue
        row.NKingaku16Kbn = Me.txtKingaku16.IsOverWrite
        ' Item 17 is display-only and is not written back.
        row.NKingaku18 = Me.txtKingaku18.DBValue
        row.NKingaku18Kbn = Me.txtKingaku18.IsOverWrite
        row.NKingaku19 = Me.txtKingaku19.DBValue
        row.NKingaku19Kbn = Me.txtKingaku19.IsOverWrite
        ' Item 20 is display-only, so the write-back continues at 21.
        row.NKingaku21 = Me.txtKingaku21.DBValue
        row.NKingaku21Kbn = Me.txtKingaku21.IsOverWrite
        row.NKingaku22 = Me.txtKingaku22.DBValue
        row.NKingaku22Kbn = Me.txtKingaku22.IsOverWrite
        row.NKingaku23 = Me.txtKingaku23.DBValue
        row.NKingaku23Kbn = Me.txtKingaku23.IsOverWrite
    End Sub

#End Region

#Region "イベント処理"

#Region "表示処理"

    '***********************************************************************
    '　機能：親クラスのPageAfterSelectをオーバーライド
    '　　　　親クラスの本メソッドを呼び出した後、画面固有の処理を行う
    '　引数：なし
    '***********************************************************************
    Protected Overrides Sub PageAfterSelect()

        '親クラスの本メソッドを呼び出す
        Call MyBase.PageAfterSelect()

        '関連コントロールの使用可能・不可を設定する
        Call SetEnabledControl()

        'スクロール位置を先頭に戻す
        Me.pnlMain.AutoScrollPosition = New Point(0, 0)

    End Sub

#End Region

#Region "フォームイベント"

    '破棄処理を行う
    Private Sub frmShz10PerKazeihyojun_Disposed(ByVal sender As Object, _
                                                ByVal e As System.EventArgs)
        ' Drops the form's reference to the controller once the form is disposed.
        shzOverWriteControler = Nothing
    End Sub

#End Region

#End Region

#Region "汎用処理"
    '***********************************************************************
    '　機能：関連コントロールの使用可能・不可を設定するサブルーチン
    '　引数：なし
    '***********************************************************************
    Private Sub SetEnabledControl()
        ' Uses the first row of each of three tables. SetEnabledControl runs from PageAfterSelect,
        ' so these rows must exist by the time the page is selected.
        Dim komonsakiRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = _
            ShzKomonsakiInfo.M_CmmKomonsakiInfo(0)
        Dim ippanRow As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = _
            Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0)
        Dim kaniRow As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow = _
            Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0)

        ' The labels change only when the client-info row matches the current user's office ID and
        ' internal client ID. Otherwise they keep whatever Enabled state they already had.
        If komonsakiRow.JimushoID = UserContext.JimushoID _
                AndAlso komonsakiRow.NaibuID = UserContext.Komonsaki.NaibuID Then
            ' KazeiKbn holds string codes. "0" (Menzei) and "2" (HonzokuKazei) take the
            ' general-return row, "1" (KaniKazei) takes the simplified-return row, and any other
            ' code leaves the labels unchanged.
            Select Case komonsakiRow.KazeiKbn
                Case KazeiKbn.Menzei, KazeiKbn.HonzokuKazei
                    ' The general-return row must also belong to the same office and client before
                    ' its style code is used.
                    If ippanRow.JimushoID = UserContext.JimushoID _
                        AndAlso ippanRow.NaibuID = UserContext.Komonsaki.NaibuID Then

                        ' Only "0" and "1" are handled. Any other style code, including an empty
                        ' one, leaves the labels as they were.
                        Select Case ippanRow.ShinkokushoYoshiki2Kbn
                            Case "0"
                                ' For example, a taxable client whose general-return style code is
                                ' "0" gets all three labels enabled.
                                Me.lblKeigenTokurei5_3Kbn1.Enabled = True
                                Me.lblKeigenTokurei5_3Kbn2.Enabled = True
                                Me.lblBango3.Enabled = True
                            Case "1"
                                Me.lblKeigenTokurei5_3Kbn1.Enabled = False
                                Me.lblKeigenTokurei5_3Kbn2.Enabled = False
                                Me.lblBango3.Enabled = False
                        End Select

                    End If

                ' Same check as the general case, but using the simplified-return row.
                Case KazeiKbn.KaniKazei
                    If kaniRow.JimushoID = UserContext.JimushoID _
                        AndAlso kaniRow.NaibuID = UserContext.Komonsaki.NaibuID Then

                        ' For example, KazeiKbn "1" with a simplified-return style code of "1"
                        ' disables the three labels. A code of "0" enables them.
                        Select Case kaniRow.ShinkokushoYoshiki2Kbn
                            Case "0"
                                Me.lblKeigenTokurei5_3Kbn1.Enabled = True
                                Me.lblKeigenTokurei5_3Kbn2.Enabled = True
                                Me.lblBango3.Enabled = True
                            Case "1"
                                Me.lblKeigenTokurei5_3Kbn1.Enabled = False
                                Me.lblKeigenTokurei5_3Kbn2.Enabled = False
                                Me.lblBango3.Enabled = False
                        End Select
                    End If
            End Select
        End If
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' 課税区分
    ''' </summary>
    Public Class KazeiKbn
        ''' <summary>
        ''' These are strings, not numbers, because they are compared directly with the KazeiKbn
        ''' column in SetEnabledControl's Select Case.
        ''' </summary>
        Public Const Menzei As String = "0"
        Public Const KaniKazei As String = "1"
        Public Const HonzokuKazei As String = "2"
    End Class

End Class
