' Moves one record of this tax form between its data table and the screen editors: ShowData fills
' the editors from the first row of T_Shz10PerT05x02x, and SetData writes the edited values back
' into that same row. Numeric editors are matched to columns by their control name, so renaming a
' control also changes the column it reads and writes. The taxable period and the name shown are
' read-only and come from a different return table, chosen by the form style and by IsHonsoku.
' Both methods rely on the editor lists and the overwrite controller being set until MyDisposed
' clears them.
Imports Jalnorex.Ixvorio.Shz.Data2005
Partial Public Class frmShz10PerT05x02x
    Inherits frmShz8PerTreePageBase

    Friend Overrides Sub ShowData()
        Dim r As Shz10PerT05x02xData.T_Shz10PerT05x02xRow
        ' Only row 0 is read, so each table used here must already hold at least one row, or an
        ' exception is thrown.
        r = CommonDS.Shz10PerT05x02x.T_Shz10PerT05x02x(0)
        Dim rHojinKomonsaki As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
        rHojinKomonsaki = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

        Dim rShzBase As ShzBaseData.T_ShzBaseRow
        rShzBase = Me.CommonDS.ShzBaseData.T_ShzBase(0)

        Dim colName As String
        For Each numEditor As Framework.UI.JalnorexResultNumericEditor In m_resultNumericEditors
            ' Every "txt" in the name is removed, so an editor named "txtZei1" maps to column
            ' "Zei1" and to its flag column "Zei1Kbn".
            colName = numEditor.Name.Replace("txt", "")
            With Me.m_overWriteControler
                ' The row value is passed in both value positions, together with the Kbn flag that
                ' marks the value as overwritten.
                .Add(numEditor, r(colName), r(colName), r(String.Format("{0}Kbn", colName)))
            End With
        Next

        ' Plain numeric editors have no overwrite flag, so they only take the column value.
        For Each numEditor As Framework.UI.JalnorexNumericEditor In m_numericEditors
            With numEditor
                .DBValue = r(numEditor.Name.Replace("txt", ""))
            End With
        Next

        With Me.m_overWriteControler
            ' The target period uses the overwrite controller in the same way as the result
            ' editors, with its own Kbn flags.
            .Add(Me.txtFromTaishoKikan, r.NFromTaishoKikan, r.NFromTaishoKikan, r.FromTaishoKikanKbn)
            .Add(Me.txtToTaishoKikan, r.NToTaishoKikan, r.NToTaishoKikan, r.ToTaishoKikanKbn)
        End With

        Me.txtJigyoName1.DBValue = r.NJigyoName1
        Me.txtJigyoName2.DBValue = r.NJigyoName2

        ' Form styles "4" and "5" take the period and name from the general return, or from the
        ' simplified return when IsHonsoku is false; any other style uses the VR051 return.
        If "4".Equals(rShzBase.ShinkokushoYoshikiKbn) OrElse "5".Equals(rShzBase.ShinkokushoYoshikiKbn) Then
            If IsHonsoku Then
                Dim rHon As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow
                rHon = Me.CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0)
                '課税期間
                ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtFromKazeiKikan, rHon.NFromKazeiKikan)
                ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtToKazeiKikan, rHon.NToKazeiKikan)
                '氏名
                If IsHojinKomonsaki() Then
                    If rHon.YagoKbn Then
                        txtName.DBValue = rHon.NYago
                    Else
                        txtName.DBValue = rHojinKomonsaki.NKomonsakiName
                    End If
                Else
                    If rHon.DaihyoshaNameKbn Then
                        txtName.DBValue = rHon.NDaihyoshaName
                    Else
                        txtName.DBValue = rHojinKomonsaki.NDaihyoshaName
                    End If
                End If
            Else
                Dim rKani As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow
                rKani = Me.CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0)
                '課税期間
                ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtFromKazeiKikan, rKani.NFromKazeiKikan)
                ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtToKazeiKikan, rKani.NToKazeiKikan)
                '氏名
                If IsHojinKomonsaki() Then
                    If rKani.YagoKbn Then
                        txtName.DBValue = rKani.NYago
                    Else
                        txtName.DBValue = rHojinKomonsaki.NKomonsakiName
                    End If
                Else
                    If rKani.DaihyoshaNameKbn Then
                        txtName.DBValue = rKani.NDaihyoshaName
                    Else
                        txtName.DBValue = rHojinKomonsaki.NDaihyoshaName
                    End If
                End If
            End If

        Else
            ' The same name rule applies here, but it reads the VR051 row.
            Dim rVr051 As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow
            rVr051 = Me.CommonDS.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0)
            '課税期間
            ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtFromKazeiKikan, rVr051.NFromKazeiKikan)
            ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtToKazeiKikan, rVr051.NToKazeiKikan)
            '氏名
            If IsHojinKomonsaki() Then
                If rVr051.YagoKbn Then
                    txtName.DBValue = rVr051.NYago
                Else
                    txtName.DBValue = rHojinKomonsaki.NKomonsakiName
                End If
            Else
                If rVr051.DaihyoshaNameKbn Then
                    txtName.DBValue = rVr051.NDaihyoshaName
                Else
                    txtName.DBValue = rHojinKomonsaki.NDaihyoshaName
                End If
            End If
        End If

    End Sub

    Friend Overrides Sub SetData()

        Dim r As Shz10PerT05x02xData.T_Shz10PerT05x02xRow
        r = CommonDS.Shz10PerT05x02x.T_Shz10PerT05x02x(0)
        Dim colName As String
        For Each numEditor As Framework.UI.JalnorexResultNumericEditor In m_resultNumericEditors
            colName = numEditor.Name.Replace("txt", "")
            With numEditor
                ' The column name comes from the same rule as in ShowData, so reading and writing
                ' stay paired.
                r.Item(colName) = numEditor.DBValue
                ' The overwrite state is saved into the Kbn column so that ShowData can restore it
                ' later.
                r.Item(String.Format("{0}Kbn", colName)) = numEditor.IsOverWrite()
            End With
        Next

        For Each numEditor As Framework.UI.JalnorexNumericEditor In m_numericEditors
            ' Read-only editors are skipped, which leaves their stored values as they were.
            If numEditor.ReadOnly = False Then
                With numEditor
                    r.Item(numEditor.Name.Replace("txt", "")) = numEditor.DBValue
                End With
            End If
        Next
        r.NFromTaishoKikan = Me.txtFromTaishoKikan.DBValue
        ' The period flags are saved together with the dates, as in ShowData.
        r.FromTaishoKikanKbn = Me.txtFromTaishoKikan.IsOverWrite
        r.NToTaishoKikan = Me.txtToTaishoKikan.DBValue
        r.ToTaishoKikanKbn = Me.txtToTaishoKikan.IsOverWrite

        r.NJigyoName1 = txtJigyoName1.DBValue
        r.NJigyoName2 = txtJigyoName2.DBValue
    End Sub

    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' These references are released when the form is disposed, so ShowData and SetData must
        ' not run after this point.
        m_overWriteControler = Nothing

        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing

    End Sub
End Class
