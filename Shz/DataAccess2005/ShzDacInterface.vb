' Declares read, delete and insert operations for data keyed by a string and integer ID pair, each
' optionally taking a SqlConnection, SqlTransaction and data version.
Imports System.Data.SqlClient
Imports Shz = Jalnorex.Ixvorio.Shz.Data2005
Imports Fw = Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.0.0")>
Public Interface ShzDacInterface

    ReadOnly Property TypeDataSetId As String

    ''' <summary>
    ''' Connection and transaction default to Nothing and dataVersion to 0, so callers may omit
    ''' them.
    ''' </summary>
    Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

    Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer

    ''' <summary>
    ''' Overload that deletes based on a DataSet rather than the ID pair.
    ''' </summary>
    Function DeleteInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer

    ''' <summary>
    ''' Takes both the ID pair and the DataSet to insert.
    ''' </summary>
    Function InsertInfo(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer

End Interface
