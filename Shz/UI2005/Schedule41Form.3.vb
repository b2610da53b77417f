' Binds this page's numeric editors to the first row of a data table, where each column name is
' the control name with "txt" removed. Initialize fills two editor arrays. ShowData copies row
' values into them and registers each result editor with the overwrite controller, together with a
' flag column named after it plus "Kbn". SetData writes values back, storing each result editor's
' overwrite state in its flag column and skipping read-only plain editors. Disposal clears the
' arrays and the controller.
Option Explicit On


Imports Jalnorex.Ixvorio.Shz.Data2005


Partial Public Class frmShz10PerFuhyo41
    Inherits frmShz8PerTreePageBase

#Region " ÌÞ¶ÝÄÞ(WinForm ÃÞ¨²ÝÅ°¼®Ý¸ÄÞ³Â¨ÎÝ¸Þ×)-ÕÝÃ² "
#End Region

#Region " m_ ÌÞ¶ÝÄÞ(Private Member) "

#End Region

    ''' <summary>
    ''' 画面初期処理（フォーム定義）
    ''' </summary>
    Protected Overrides Sub Initialize()
        DefineForm()
    End Sub

    Private Sub DefineForm()
        ' ShowData and SetData also read and write the column named after each editor here plus
        ' "Kbn", so the row must have that column for every editor in this array.
        m_resultNumericEditors = New Framework.UI.JalnorexResultNumericEditor() _
                      {txtFhyo4_1Kingaku4D, txtFhyo4_1Kingaku4E, txtFhyo4_1Kingaku5D, _
                       txtFhyo4_1Kingaku5E, txtFhyo4_1Kingaku11E, txtFhyo4_1Kingaku12E}
        ' Each editor here maps to one column of the same name; a control left out of this array
        ' is never loaded or saved.
        m_numericEditors = New Framework.UI.JalnorexNumericEditor() _
                    {txtFhyo4_1Kingaku1X, txtFhyo4_1Kingaku1D, txtFhyo4_1Kingaku1E, txtFhyo4_1Kingaku1F, _
                     txtFhyo4_1Kingaku1_1X, txtFhyo4_1Kingaku1_1D, txtFhyo4_1Kingaku1_1E, txtFhyo4_1Kingaku1_1F, _
                     txtFhyo4_1Kingaku2X, txtFhyo4_1Kingaku2D, txtFhyo4_1Kingaku2E, txtFhyo4_1Kingaku2F, _
                     txtFhyo4_1Kingaku3X, txtFhyo4_1Kingaku3D, txtFhyo4_1Kingaku3E, txtFhyo4_1Kingaku3F, _
                     txtFhyo4_1Kingaku4X, txtFhyo4_1Kingaku4F, txtFhyo4_1Kingaku5X, txtFhyo4_1Kingaku5F, _
                     txtFhyo4_1Kingaku6X, txtFhyo4_1Kingaku6D, txtFhyo4_1Kingaku6E, txtFhyo4_1Kingaku6F, _
                     txtFhyo4_1Kingaku7X, txtFhyo4_1Kingaku7D, txtFhyo4_1Kingaku7E, txtFhyo4_1Kingaku7F, _
                     txtFhyo4_1Kingaku8X, txtFhyo4_1Kingaku8D, txtFhyo4_1Kingaku8E, txtFhyo4_1Kingaku8F, _
                     txtFhyo4_1Kingaku9X, txtFhyo4_1Kingaku9D, txtFhyo4_1Kingaku9E, txtFhyo4_1Kingaku9F, _
                     txtFhyo4_1Kingaku10F, _
                     txtFhyo4_1Kingaku11X, txtFhyo4_1Kingaku11F, _
                     txtFhyo4_1Kingaku12X, txtFhyo4_1Kingaku12F, _
                     txtFhyo4_1Kingaku13X, txtFhyo4_1Kingaku13E, txtFhyo4_1Kingaku13F, _
                     txtFhyo4_1Kingaku14X, txtFhyo4_1Kingaku14E, txtFhyo4_1Kingaku14F, _
                     txtFhyo4_1Kingaku15X, txtFhyo4_1Kingaku15E, txtFhyo4_1Kingaku15F, _
                     txtFhyo4_1Kingaku16F}
    End Sub

    Protected Overrides Function PageCheck() As Boolean
        ' Validate returns True when validation succeeds, so PageCheck returns True only when
        ' validation fails.
        Return Not Me.Validate()
    End Function

    Protected Overrides Sub PageAfterSelect()
        MyBase.PageAfterSelect()
        ' Resets the scroll to the top-left each time the page is selected, after the base
        ' handling runs.
        pnlTableBody.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub

    Friend Overrides Sub ShowData()
        ' Always works on row index 0, so the table must hold at least one row before this is
        ' called.
        Dim T_Shz10PerFhyo4_1KaniRow As Shz10PerFhyo4_1KaniData.T_Shz10PerFhyo4_1KaniRow = CommonDS.Shz10PerFhyo4_1Kani.T_Shz10PerFhyo4_1Kani(0)
        Dim ColName As String
        For Each numedit As Framework.UI.JalnorexResultNumericEditor In m_resultNumericEditors
            ' For example, txtFhyo4_1Kingaku4D maps to column Fhyo4_1Kingaku4D, and its flag is
            ' Fhyo4_1Kingaku4DKbn.
            ColName = numedit.Name.Replace("txt", "")
            ' The same column value is passed as both of the first two value arguments, followed
            ' by the stored flag.
            m_overWriteControler.Add(numedit, _
                                      T_Shz10PerFhyo4_1KaniRow(ColName), _
                                      T_Shz10PerFhyo4_1KaniRow(ColName), _
                                      T_Shz10PerFhyo4_1KaniRow(String.Format("{0}Kbn", ColName)))
        Next numedit
        For Each numedit As Framework.UI.JalnorexNumericEditor In m_numericEditors
            numedit.DBValue = T_Shz10PerFhyo4_1KaniRow(numedit.Name.Replace("txt", ""))
        Next numedit
    End Sub

    Friend Overrides Sub SetData()
        Dim T_Shz10PerFhyo4_1KaniRow As Shz10PerFhyo4_1KaniData.T_Shz10PerFhyo4_1KaniRow = CommonDS.Shz10PerFhyo4_1Kani.T_Shz10PerFhyo4_1Kani(0)
        Dim ColName As String
        For Each numedit As Framework.UI.JalnorexResultNumericEditor In m_resultNumericEditors
            ColName = numedit.Name.Replace("txt", "")
            ' The cast needs each result editor to be a JalnorexNumericEditor so that its DBValue
            ' can be read.
            T_Shz10PerFhyo4_1KaniRow(ColName) = CType(numedit, Framework.UI.JalnorexNumericEditor).DBValue
            T_Shz10PerFhyo4_1KaniRow(String.Format("{0}Kbn", ColName)) = numedit.IsOverWrite
        Next numedit
        For Each numedit As Framework.UI.JalnorexNumericEditor In m_numericEditors
            ' Read-only editors are skipped, so their displayed values never overwrite the row.
            If Not numedit.ReadOnly Then
                T_Shz10PerFhyo4_1KaniRow(numedit.Name.Replace("txt", "")) = numedit.DBValue
            End If
        Next numedit
    End Sub

    Private Sub MyDisposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Disposed
        m_overWriteControler = Nothing
        m_numericEditors = Nothing
        m_resultNumericEditors = Nothing
    End Sub

End Class
