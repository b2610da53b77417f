' Partial helpers for the frmShzKentouInput form that turn what is on screen into data and check
' it before use. SetKentoInfo copies the session's UserContext and the form's own controls into a
' new one-row ShzKentoInfoData. CheckKisu and CheckKisuInput validate the period number: one
' rejects a value already in a loaded dataset, the other requires it once anything else in the
' same input column is filled. The column checks find their controls by name, joining a base name
' to the column index, so each numbered column must exist on the form under those names.
' GetDai6shuVisibleValue turns a period end date into a show/hide flag for the sixth-category
' option.
Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Common.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.ExceptionHandle
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class frmShzKentouInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region " 列挙体 "

    ''' <summary>
    ''' Fixed column positions, from 0 to 3, of a grid that shows name, status, submission date and
    ''' effective date for each notification.
    ''' </summary>
    Private Enum JohoHyojiCol As Integer
        TodokedeNameCol = 0
        JotaiCol = 1
        TeishutsuDateCol = 2
        TekiyoDateCol = 3
    End Enum

    ''' <summary>
    ''' Fixed row positions in the same grid, one for each of the two kinds of election
    ''' notification.
    ''' </summary>
    Private Enum JohoHyojiRow As Integer
        ShzKazeiJigyoshaSentakuTodokedeshoRow = 0
        ShzKanikazeiseidoSentakuTodokedeshoRow = 1
    End Enum

#End Region

#Region " メソッド "

#Region " SetKentoInfo 検討情報データセット "

    ''' <summary>
    ''' 検討情報データセット
    ''' </summary>
    ''' <returns>ShzKentoInfoDataオブジェクト</returns>
    Private Function SetKentoInfo() As ShzKentoInfoData

        ' Any exception is thrown again to the caller, so a failure here never yields a partial
        ' dataset.
        Try

            Dim objDs As New ShzKentoInfoData
            Dim objDataRow As ShzKentoInfoData.T_ShzKentoInfoRow

            '検討情報データセット
            objDataRow = objDs.T_ShzKentoInfo.NewT_ShzKentoInfoRow
            ' The row's key comes from the logged-in session, not from the form, so the office and
            ' client IDs always match the current UserContext.
            With objDataRow
                .JimushoID = UserContext.JimushoID                          '主：事業所ID()
                .NaibuID = UserContext.Komonsaki.NaibuID                    '主：顧問先内部ID()
                .HanteiTantosha = cboHanteiTanto.Text                       '判定担当者
                ' Only optYo sets the flag to True, so if no option is selected the flag is stored
                ' as False.
                If DirectCast(optYo, RadioButton).Checked() = True Then
                    .YohiKbn = True                                         '要否区分
                Else
                    .YohiKbn = False
                End If
                .LastUpdateUserID = UserContext.User.UserID                 '最終更新者ID
            End With
            ' The row must be added to the table before the dataset is returned, or the caller
            ' gets an empty T_ShzKentoInfo table.
            objDs.T_ShzKentoInfo.AddT_ShzKentoInfoRow(objDataRow)
            Return objDs

        Catch gex As Exception
            Throw gex
        End Try

    End Function
#End Region

#Region " CheckKisu 入力期数重複チェック "
    ''' <summary>
    ''' 入力期数の重複チェックを行います。
    ''' </summary>
    ''' <param name="ds">期数を格納しているデータセット</param>
    ''' <param name="kisu">入力期数</param>
    ''' <returns>重複している場合はfalseを返す。</returns>
    ''' <remarks>重複してない場合はtrue</remarks>
    Private Function CheckKisu(ByVal ds As ShzKomonsakiEigyoSeisekiData, _
                          ByVal kisu As Integer) As Boolean
        Try
            Dim i As Integer
            Dim drMCmmShzKomonsakiZeiritsu As ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow

            ' The loop runs over the row count of the dataset's first table but reads rows through
            ' the typed M_CmmKomonsakiEigyoSeiseki accessor, so it relies on that table being the
            ' first one.
            For i = 0 To DirectCast(ds, DataSet).Tables(0).Rows.Count - 1
                drMCmmShzKomonsakiZeiritsu = ds.M_CmmKomonsakiEigyoSeiseki(i)

                ' Returns as soon as one row matches. For example, if the rows hold Kisu 10 and 11
                ' and kisu is 11, the result is False, while an empty table always gives True.
                If kisu = drMCmmShzKomonsakiZeiritsu.Kisu Then
                    Return False
                End If
            Next

            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

#Region " CheckKisuInput 期数列入力チェック "

    ''' <summary>
    ''' 期数列の入力値チェック
    ''' </summary>
    ''' <param name="colIndex">期数列インデックス</param>
    ''' <returns>True:入力クリア OR 対象項目が空の場合/ False:入力必須項目が未入力</returns>
    Private Function CheckKisuInput(ByVal colIndex As Integer) As Boolean

        ' Each control is found by its base name plus colIndex. For colIndex 2 the code looks for
        ' "txtKi2", "optKani2" and so on, and if a name is not on the form the cast gives Nothing
        ' and the checks below throw.
        Try

            Dim txtKi As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor = CType(UIUtil.FindControl(Me, "txtKi" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)                                    '期
            Dim txtKazeiUriage As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor = CType(UIUtil.FindControl(Me, "txtKazeiUriage" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)            '課税売り上げ
            Dim txtKariukeShz As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor = CType(UIUtil.FindControl(Me, "txtKariukeShz" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)              '仮受け消費税
            Dim txtKazeiShire As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor = CType(UIUtil.FindControl(Me, "txtKazeiShire" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)              '課税仕入れ
            Dim txtSetsubiToshi As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor = CType(UIUtil.FindControl(Me, "txtSetsubiToshi" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)        '設備投資
            Dim txtKaribaraiShz As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor = CType(UIUtil.FindControl(Me, "txtKaribaraiShz" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)        '仮払控除
            Dim txtZeigakuHonsoku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor = CType(UIUtil.FindControl(Me, "txtZeigakuHonsoku" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)  '税額（本則課税）
            Dim txtZeigakuKani As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor = CType(UIUtil.FindControl(Me, "txtZeigakuKani" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor)          '税額（簡易課税）
            Dim optHonsoku As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton = CType(UIUtil.FindControl(Me, "optHonsoku" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton)                        'ラジオ 本則課税
            Dim optKani As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton = CType(UIUtil.FindControl(Me, "optKani" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton)                            'ラジオ 簡易課税
            Dim optMenzei As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton = CType(UIUtil.FindControl(Me, "optMenzei" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton)                        'ラジオ 免税
            Dim chkDai1shu As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor = CType(UIUtil.FindControl(Me, "chkDai1shu" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor)                          'チェック 第1種
            Dim chkDai2shu As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor = CType(UIUtil.FindControl(Me, "chkDai2shu" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor)                          'チェック 第2種
            Dim chkDai3shu As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor = CType(UIUtil.FindControl(Me, "chkDai3shu" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor)                          'チェック 第3種
            Dim chkDai4shu As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor = CType(UIUtil.FindControl(Me, "chkDai4shu" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor)                          'チェック 第4種
            Dim chkDai5shu As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor = CType(UIUtil.FindControl(Me, "chkDai5shu" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor)                          'チェック 第5種
            Dim chkDai6shu As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor = CType(UIUtil.FindControl(Me, "chkDai6shu" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor)                          'チェック 第6種
            Dim txtJi As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2 = CType(UIUtil.FindControl(Me, "txtJi" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2)
            Dim txtItaru As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2 = CType(UIUtil.FindControl(Me, "txtItaru" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2)
            Dim txtTokkiJiko As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox = CType(UIUtil.FindControl(Me, "txtTokkiJiko" & colIndex), Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox)          '事業内容の状況

            '期～適用を入力した場合
            If (IsDBNull(txtJi.DBValue) = True) AndAlso _
               (IsDBNull(txtItaru.DBValue) = True) AndAlso _
               (DirectCast(optHonsoku, RadioButton).Checked = False) AndAlso _
               (DirectCast(optKani, RadioButton).Checked = False) AndAlso _
               (DirectCast(optMenzei, RadioButton).Checked = False) AndAlso _
               (chkDai1shu.Checked = False) AndAlso _
               (chkDai2shu.Checked = False) AndAlso _
               (chkDai3shu.Checked = False) AndAlso _
               (chkDai4shu.Checked = False) AndAlso _
               (chkDai5shu.Checked = False) AndAlso _
               (chkDai6shu.Checked = False) AndAlso _
               (txtKazeiUriage.Text = String.Empty) AndAlso _
               (txtKariukeShz.Text = String.Empty) AndAlso _
               (txtKazeiShire.Text = String.Empty) AndAlso _
               (txtSetsubiToshi.Text = String.Empty) AndAlso _
               (txtKaribaraiShz.Text = String.Empty) AndAlso _
               (txtZeigakuHonsoku.Text = String.Empty) AndAlso _
               (txtZeigakuKani.Text = String.Empty) AndAlso _
               (txtTokkiJiko.Text = String.Empty) Then
                '対象項目が空の場合(入力クリア)

            Else
                ' Only reached when at least one other field in the column holds a value. For
                ' example, if an amount is entered in txtKazeiUriage but txtKi is blank, the
                ' result is False; the period number's value is not checked here.
                If CStr(txtKi.Text) = String.Empty Then
                    Return False
                End If
            End If
            ' A column with every field empty, or one with a period number, passes.
            Return True
        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

#Region " GetDai6shuVisibleValue 第6種の表示/非表示判断値の取得 "

    ''' <summary>
    ''' The comparison is inclusive and uses the full DateTime. An end date on the threshold day
    ''' itself, at any time, gives True, and any moment on the day before gives False.
    ''' </summary>
    Private Function GetDai6shuVisibleValue(ByVal itaruDate As DateTime) As Boolean

        If #4/1/2015# <= itaruDate Then
            Return True
        End If

        Return False

    End Function

#End Region

#End Region

End Class
