''' <summary>
''' シートの列ごとのツールチップ
''' </summary>
<Serializable()> _
Public Class SheetToolTipDataCollection
    Inherits System.Collections.ObjectModel.Collection(Of SheetToolTipData)

    ''' <summary>列のツールチップ（ないときは Nothing）</summary>
    Public Function Find(ByVal column As Integer) As SheetToolTipData
        ' Scans in insertion order and returns the first entry with that column. If two entries
        ' share a column, the later one is never found.
        For Each data As SheetToolTipData In Me
            If data.Column = column Then Return data
        Next
        ' Nothing means the column has no tooltip, so callers must check before using Title or
        ' Text.
        Return Nothing
    End Function

End Class

''' <summary>
''' シートの列のツールチップ
''' </summary>
<Serializable()> _
Public Class SheetToolTipData

    ''' <summary>
    ''' Defaults to 0. The collection does not enforce one entry per column.
    ''' </summary>
    Private m_Column As Integer
    ''' <summary>
    ''' Title and Text start as empty strings rather than Nothing.
    ''' </summary>
    Private m_Title As String = String.Empty
    Private m_Text As String = String.Empty

    Public Property Column() As Integer
        Get
            Return m_Column
        End Get
        Set(ByVal value As Integer)
            m_Column = value
        End Set
    End Property

    Public Property Title() As String
        Get
            Return m_Title
        End Get
        Set(ByVal value As String)
            m_Title = value
        End Set
    End Property

    Public Property Text() As String
        Get
            Return m_Text
        End Get
        Set(ByVal value As String)
            m_Text = value
        End Set
    End Property

End Class
