' Builds one DataSet for bulk printing by asking a series of data-access objects for the current
' office, client and subsystem version, and copying the first table of each non-empty result into
' the returned set. The accountant and calculator table is added last. Tables appear in the same
' order as the objects are added to the list.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
'''一括印刷用DataAccessクラス
''' </summary>
''' <remarks></remarks>
''' <history>2017/11/XX 発履番号75010　会計士情報取得対応</history>=====v5.21.0
<ClassVersion("11.1.0")> Public Class ShzIkkatsuPrintOutDac : Inherits DacBase
#Region "Select処理"
    ''' <summary>
    ''' データのSelect処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As DataSet
        '初期処理
        Dim arrList As New ArrayList
        Dim retDS As New DataSet

        ' These three values are read once and passed unchanged to every SelectInfo call below.
        Dim JimushoId As String = userContext.JimushoID
        Dim NaibuID As Integer = userContext.Komonsaki.NaibuID
        Dim subsyver As Integer = userContext.SubSystemVersion

        arrList.Add(New ShzKomonsakiInfoDac) ''v5.21.0

        arrList.Add(New ShzBaseDac)

        '一般
        arrList.Add(New ShzShinkokushoIppanDac)
        arrList.Add(New Shz8perShinkokushoIppanDac)

        Dim dacInterface As ShzDacInterface

        Dim selDS As DataSet
        '一般
        arrList.Add(New ShzV272ShinkokushoIppanDac)
        arrList.Add(New Shz10PerShinkokushoIppanDac)
        arrList.Add(New ShzVR051ShinkokushoIppanDac)
        '１・２面表
        arrList.Add(New Shz10PerFhyo1_2IppanDac)
        arrList.Add(New Shz10PerFhyo2_2IppanDac)
        '簡易１～４面表
        arrList.Add(New Shz10PerFhyo4_2KaniDac)
        arrList.Add(New Shz10PerFhyo5_2KaniDac)
        arrList.Add(New ShzVR030Fhyo2_2IppanDac)
        arrList.Add(New ShzVR051Fhyo2_2IppanDac)

        ' Each list element is cast to ShzDacInterface here, so any element not implementing it
        ' fails at run time.
        For Each dacInterface In arrList
            selDS = dacInterface.SelectInfo(JimushoId, NaibuID, Nothing, Nothing, subsyver)
            If Not IsNothing(selDS) AndAlso selDS.Tables.Count > 0 Then
                ' Only the first table of each result is kept. Copy is needed because a DataTable
                ' can belong to only one DataSet, and tables with duplicate names cannot be added.
                retDS.Tables.Add(selDS.Tables(0).Copy)
            End If
        Next
        ' 会計士、計算者情報
        Dim ShzKomonsakiDac As New ShzKomonsakiShoriKbnDac
        ' This call takes the extra "Shz" argument, unlike the loop calls.
        selDS = ShzKomonsakiDac.SelectInfo(JimushoId, NaibuID, "Shz", Nothing, Nothing, subsyver)
        If selDS IsNot Nothing AndAlso selDS.Tables.Count > 0 Then
            retDS.Tables.Add(selDS.Tables(0).Copy)
        End If
        Return retDS
    End Function
#End Region

End Class
