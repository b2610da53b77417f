' Fills the one taxable-business row of the shared dataset from the form's values, first creating
' that row with the office and client IDs when the table is empty.
Partial Public Class frmShzKazeiTorihikiJ
    Inherits frmShzTreePageBase

#Region "イベント処理"
#Region "データ操作"
#Region "SetData"
    ''' <summary>
    ''' データを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetData()

        Try

            '取引
            Dim editRow As Shz.Data2005.ShzJigyoKazeiData.T_ShzJigyoKazeiRow

            ' An empty table gets a new row; otherwise only row 0 is edited and any later rows are
            ' left untouched.
            If m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei.Count = 0 Then
                '新規行を追加
                editRow = m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei.NewT_ShzJigyoKazeiRow
                ' Both IDs are set before the row is added to the table.
                editRow.JimushoID = m_UserContext.JimushoID
                editRow.NaibuID = m_UserContext.Komonsaki.NaibuID
                m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei.AddT_ShzJigyoKazeiRow(editRow)
            Else
                '編集行を取得
                editRow = m_CommonDS.ShzJigyoKazeiData.T_ShzJigyoKazei(0)
            End If

            'データ反映
            editRow = SetJigyoKazeiRowData(editRow)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub
#End Region
#End Region
#End Region

End Class
