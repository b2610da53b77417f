' Copies the values shown on this form's controls into one row of a typed data set so the row can
' be written to the database. Each column is filled from one named control, in several patterns.
' For some columns, a control with no value puts null into the column, and any other value is
' converted through ShzNullReplace.NDec. Other columns are always converted, and their paired Kbn
' column takes the control's IsOverWrite flag. The caller's row object is changed in place and
' then handed back.
Imports Jalnorex.Ixvorio.Shz
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Math
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

''' <summary>
''' (附表5)5　控除対象仕入税額等の計算表
''' </summary>
Partial Public Class frmShzFuhyo5
    Inherits frmShzTreePageBase

    ''' <summary>
    ''' DBへの書き込み用データセット
    ''' </summary>
    ''' <param name="shzFhyo5KaniRow">データセット行</param>
    Private Function SetFhyo5KaniRowData(ByVal shzFhyo5KaniRow As ShzFhyo5KaniData.T_ShzFhyo5KaniRow) As ShzFhyo5KaniData.T_ShzFhyo5KaniRow

        Try
            ' Every assignment inside this With block writes to the row passed in, so the caller's
            ' row is changed even if it ignores the return value.
            With shzFhyo5KaniRow

                ''(F)課税売上対応分仕入税額の合計額
                If IsNothing(txtKasidaoreKaishuShohizeigaku.Value) Then
                    ' An empty control sets the column to database null instead of passing Nothing
                    ' through NDec, so "no entry" is stored as null.
                    .SetFhyo5Kingaku2Null()
                Else
                    .Fhyo5Kingaku2 = ShzNullReplace.NDec(txtKasidaoreKaishuShohizeigaku.Value, False)
                End If

                ''(G)非課税売上対応として課税仕入れの収益及び特定課税仕入れの収益の額
                If IsNothing(txtUriagetaikaShohizeigaku.Value) Then
                    .SetFhyo5Kingaku3Null()
                Else
                    .Fhyo5Kingaku3 = ShzNullReplace.NDec(txtUriagetaikaShohizeigaku.Value, False)
                End If

                ''(H)課税売上に係る消費税額
                If IsNothing(txt1shuJigyo1.Value) Then
                    ' Sales columns 7 to 11 take the first to fifth business rows in order
                    ' (txt1shuJigyo1 goes to KazeiUriage7, txt5shuJigyo1 to KazeiUriage11). Each
                    ' row is checked for null on its own, so one empty row leaves the others as
                    ' entered.
                    .SetFhyo5KazeiUriage7Null()
                Else
                    .Fhyo5KazeiUriage7 = ShzNullReplace.NDec(txt1shuJigyo1.Value, False)
                End If
                If IsNothing(txt2shuJigyo1.Value) Then
                    .SetFhyo5KazeiUriage8Null()
                Else
                    .Fhyo5KazeiUriage8 = ShzNullReplace.NDec(txt2shuJigyo1.Value, False)
                End If
                If IsNothing(txt3shuJigyo1.Value) Then
                    .SetFhyo5KazeiUriage9Null()
                Else
                    .Fhyo5KazeiUriage9 = ShzNullReplace.NDec(txt3shuJigyo1.Value, False)
                End If
                If IsNothing(txt4shuJigyo1.Value) Then
                    .SetFhyo5KazeiUriage10Null()
                Else
                    .Fhyo5KazeiUriage10 = ShzNullReplace.NDec(txt4shuJigyo1.Value, False)
                End If
                If IsNothing(txt5shuJigyo1.Value) Then
                    .SetFhyo5KazeiUriage11Null()
                Else
                    .Fhyo5KazeiUriage11 = ShzNullReplace.NDec(txt5shuJigyo1.Value, False)
                End If

                ''(I)特定課税仕入れに係る支払対価の額（税抜き）
                ''　　・③第一種事業，（I），（イ），ｂ．小売業（日本標準産業分類の小分類に掲げる各種商品小売業，織物・衣服・身の回り品小売業，飲食料品小売業及び機械器具小売業に限る）（消費税額の計算）
                ''　　・④第二種事業，（I），（イ），ｂ．小売業（日本標準産業分類の小分類に掲げる各種商品小売業，織物・衣服・身の回り品小売業，飲食料品小売業及び機械器具小売業に限る）（消費税額の計算）
                ''　　・⑤第三種事業，（I），（イ），ｂ．小売業（日本標準産業分類の小分類に掲げる各種商品小売業，織物・衣服・身の回り品小売業，飲食料品小売業及び機械器具小売業に限る）（消費税額の計算）
                ''　　・⑥第四種事業，（I），（イ），ｂ．小売業（日本標準産業分類の小分類に掲げる各種商品小売業，織物・衣服・身の回り品小売業，飲食料品小売業及び機械器具小売業に限る）（消費税額の計算）
                ''　　・⑦第五種事業，（I），（イ），ｂ．小売業（日本標準産業分類の小分類に掲げる各種商品小売業，織物・衣服・身の回り品小売業，飲食料品小売業及び機械器具小売業に限る）（消費税額の計算）
                If IsNothing(txt1shuJigyo2.Value) Then
                    ' Tax columns 13 to 17 follow the same order from the txtNshuJigyo2 controls:
                    ' txt3shuJigyo2 maps to Shouhizei15.
                    .SetFhyo5Shouhizei13Null()
                Else
                    .Fhyo5Shouhizei13 = ShzNullReplace.NDec(txt1shuJigyo2.Value, False)
                End If
                If IsNothing(txt2shuJigyo2.Value) Then
                    .SetFhyo5Shouhizei14Null()
                Else
                    .Fhyo5Shouhizei14 = ShzNullReplace.NDec(txt2shuJigyo2.Value, False)
                End If
                If IsNothing(txt3shuJigyo2.Value) Then
                    .SetFhyo5Shouhizei15Null()
                Else
                    .Fhyo5Shouhizei15 = ShzNullReplace.NDec(txt3shuJigyo2.Value, False)
                End If
                If IsNothing(txt4shuJigyo2.Value) Then
                    .SetFhyo5Shouhizei16Null()
                Else
                    .Fhyo5Shouhizei16 = ShzNullReplace.NDec(txt4shuJigyo2.Value, False)
                End If
                If IsNothing(txt5shuJigyo2.Value) Then
                    .SetFhyo5Shouhizei17Null()
                Else
                    .Fhyo5Shouhizei17 = ShzNullReplace.NDec(txt5shuJigyo2.Value, False)
                End If


                ' Only when formKbn equals "1" and HojinKojinKbn is true is Kingaku1 always
                ' converted and its Kbn flag written. Otherwise an empty control gives a null
                ' Kingaku1, and Fhyo5Kingaku1Kbn is left as it already was in the row. formKbn
                ' must not be Nothing here, because Equals is called on it.
                If formKbn.Equals("1") AndAlso HojinKojinKbn Then


                    ''(A)課税標準となる消費税額
                    .Fhyo5Kingaku1 = ShzNullReplace.NDec(txtKazeiHyojunShohizeigaku.Value, False)
                    ' The flag is stored next to the amount, so the row records the control's
                    ' IsOverWrite state together with the value.
                    .Fhyo5Kingaku1Kbn = txtKazeiHyojunShohizeigaku.IsOverWrite
                Else
                    ''(A)課税標準となる消費税額
                    If IsNothing(txtKazeiHyojunShohizeigaku.Value) Then
                        .SetFhyo5Kingaku1Null()
                    Else
                        .Fhyo5Kingaku1 = ShzNullReplace.NDec(txtKazeiHyojunShohizeigaku.Value, False)
                    End If

                End If

                ''(B)返還等対価に係る税額
                .Fhyo5Kingaku4 = ShzNullReplace.NDec(txtKojoTaisyoSiireShohizeigaku.Value, False)

                ''(C)貸倒回収に係る消費税額
                .Fhyo5Kingaku5 = ShzNullReplace.NDec(txtKojoTaishoSiirezeigaku.Value, False)


                ''(D)課税売上割合１に０．７５を乗じて得た割合
                .Fhyo5KazeiUriage6 = ShzNullReplace.NDec(txtJigyoKubnbetuGokeigaku1.Value, False)
                ' Each overwritable field is written as a pair: the converted Value plus the
                ' control's IsOverWrite in the matching Kbn column.
                .Fhyo5KazeiUriage6Kbn = txtJigyoKubnbetuGokeigaku1.IsOverWrite

                ''売上割合　②売上割合,（イ），a．事業区分別の課税売上額（税抜き）　Xに係る（イ）（事業区分別の課税売上額）（課税売上割合の割り戻し）の課税売上割合
                .Fhyo5UriageRate7 = ShzNullReplace.NDec(txt1shuJigyoWariai.Value, False)
                ' Rate columns 7 to 11 come from txt1shuJigyoWariai through txt5shuJigyoWariai in
                ' order, each with its own Kbn flag.
                .Fhyo5UriageRate7Kbn = txt1shuJigyoWariai.IsOverWrite

                .Fhyo5UriageRate8 = ShzNullReplace.NDec(txt2shuJigyoWariai.Value, False)
                .Fhyo5UriageRate8Kbn = txt2shuJigyoWariai.IsOverWrite

                .Fhyo5UriageRate9 = ShzNullReplace.NDec(txt3shuJigyoWariai.Value, False)
                .Fhyo5UriageRate9Kbn = txt3shuJigyoWariai.IsOverWrite

                .Fhyo5UriageRate10 = ShzNullReplace.NDec(txt4shuJigyoWariai.Value, False)
                .Fhyo5UriageRate10Kbn = txt4shuJigyoWariai.IsOverWrite

                .Fhyo5UriageRate11 = ShzNullReplace.NDec(txt5shuJigyoWariai.Value, False)
                .Fhyo5UriageRate11Kbn = txt5shuJigyoWariai.IsOverWrite

                ''(E)事業区分別の合計額 ③事業区分別の合計額（消費税額の計算），（イ），a．事業区分別の合計額　Qに係る（イ）（事業区分別の課税仕入れに係る支払対価の額（税抜き）又は特定課税仕入れに係る支払対価の額（税抜き）の合計額）の消費税額等
                .Fhyo5Shouhizei12 = ShzNullReplace.NDec(txtJigyoKbnbetuGokeigaku2.Value, False)

                ''(⑰)売上割合１に乗ずる率及び加算額 ①売上割合１に乗ずる率及び加算額　M’に記載すべき最も多い数値
                .Fhyo5Sanshutsu18 = ShzNullReplace.NDec(txtlGensokukeisanTekiyo.Value, False)
                ' Sanshutsu18 comes from txtlGensokukeisanTekiyo and Sanshutsu19 from
                ' txt1Shurui75Over.
                .Fhyo5Sanshutsu18Kbn = txtlGensokukeisanTekiyo.IsOverWrite

                .Fhyo5Sanshutsu19 = ShzNullReplace.NDec(txt1Shurui75Over.Value, False)
                .Fhyo5Sanshutsu19Kbn = txt1Shurui75Over.IsOverWrite

                ' Sanshutsu20 to 29 come from txt2Shurui75Over1 to 10: the column number is the
                ' control suffix plus 19, so txt2Shurui75Over5 maps to Sanshutsu24.
                .Fhyo5Sanshutsu20 = ShzNullReplace.NDec(txt2Shurui75Over1.Value, False)
                .Fhyo5Sanshutsu20Kbn = txt2Shurui75Over1.IsOverWrite

                .Fhyo5Sanshutsu21 = ShzNullReplace.NDec(txt2Shurui75Over2.Value, False)
                .Fhyo5Sanshutsu21Kbn = txt2Shurui75Over2.IsOverWrite

                .Fhyo5Sanshutsu22 = ShzNullReplace.NDec(txt2Shurui75Over3.Value, False)
                .Fhyo5Sanshutsu22Kbn = txt2Shurui75Over3.IsOverWrite

                .Fhyo5Sanshutsu23 = ShzNullReplace.NDec(txt2Shurui75Over4.Value, False)
                .Fhyo5Sanshutsu23Kbn = txt2Shurui75Over4.IsOverWrite

                .Fhyo5Sanshutsu24 = ShzNullReplace.NDec(txt2Shurui75Over5.Value, False)
                .Fhyo5Sanshutsu24Kbn = txt2Shurui75Over5.IsOverWrite

                .Fhyo5Sanshutsu25 = ShzNullReplace.NDec(txt2Shurui75Over6.Value, False)
                .Fhyo5Sanshutsu25Kbn = txt2Shurui75Over6.IsOverWrite

                .Fhyo5Sanshutsu26 = ShzNullReplace.NDec(txt2Shurui75Over7.Value, False)
                .Fhyo5Sanshutsu26Kbn = txt2Shurui75Over7.IsOverWrite

                .Fhyo5Sanshutsu27 = ShzNullReplace.NDec(txt2Shurui75Over8.Value, False)
                .Fhyo5Sanshutsu27Kbn = txt2Shurui75Over8.IsOverWrite

                .Fhyo5Sanshutsu28 = ShzNullReplace.NDec(txt2Shurui75Over9.Value, False)
                .Fhyo5Sanshutsu28Kbn = txt2Shurui75Over9.IsOverWrite

                .Fhyo5Sanshutsu29 = ShzNullReplace.NDec(txt2Shurui75Over10.Value, False)
                .Fhyo5Sanshutsu29Kbn = txt2Shurui75Over10.IsOverWrite


                ' This field reads txtSentaku.DBValue, not Value like every other field in this
                ' method. The selection and the result in Sanshutsu30 each keep their own Kbn
                ' flag.
                .Fhyo5Sanshutsu30Select = ShzNullReplace.NDec(txtSentaku.DBValue, False)
                .Fhyo5Sanshutsu30SelectKbn = txtSentaku.IsOverWrite

                .Fhyo5Sanshutsu30 = ShzNullReplace.NDec(txtKeisansikiSelect.Value, False)
                .Fhyo5Sanshutsu30Kbn = txtKeisansikiSelect.IsOverWrite

                ' The current user's ID from m_UserContext is written on every call, so the row
                ' names whoever last saved this form.
                .LastUpdateUserID = m_UserContext.User.UserID

            End With

            ' The same instance that came in is returned, so callers may chain on it or ignore the
            ' result.
            Return shzFhyo5KaniRow

        Catch ex As Exception
            ' Any exception raised while mapping goes back to the caller. Columns assigned before
            ' the failure stay changed in the row.
            Throw ex
        End Try

    End Function

End Class
