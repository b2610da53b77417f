' Gives result classes customer and master data plus DataSet-valued properties, all handled by
' reflection over this object's public properties. FindDataSet picks a value by its type's public
' static TypeDataSetId field, and GetAllDataSet and Dispose act on values whose type derives
' directly from DataSet. CopyDataTableToResultData uses FindDataSet to fill a target's identified
' DataSets from like-named tables of a source DataSet.
Imports Jalnorex.Ixvorio.Framework.Data
Imports System
Imports System.Data
Imports System.Reflection

''' <summary>
''' 帳票・照会・表示・支援処理系のDataSetの基底クラス（税務申告作成以外のDataSetに継承して使う)
''' </summary>
Public MustInherit Class ShzYoshikiSelectBaseResultData
    Inherits ResultData
    Implements IDisposable

    ''' <summary>顧問先情報</summary>
    Private _ShzKomonsakiInfo As New ShzKomonsakiInfoData
    ''' <summary>顧問先情報</summary>
    Public Property ShzKomonsakiInfo() As ShzKomonsakiInfoData
        Get
            Return _ShzKomonsakiInfo
        End Get
        Set(ByVal value As ShzKomonsakiInfoData)
            _ShzKomonsakiInfo = value
        End Set
    End Property

    ''' <summary>マスタ情報</summary>
    Private _ShzBase As New ShzBaseData
    ''' <summary>マスタ情報</summary>
    Public Property ShzBase() As ShzBaseData
        Get
            Return _ShzBase
        End Get
        Set(ByVal value As ShzBaseData)
            _ShzBase = value
        End Set
    End Property

    ''' <summary>
    ''' DataSet検索
    ''' </summary>
    ''' <param name="typeDataSetId">typeDataSetId</param>
    ''' <returns>DataSet</returns>
    Public Function FindDataSet(ByVal typeDataSetId As String) As DataSet
        Dim retDataSet As DataSet = Nothing
        ' ShzKomonsakiInfo, ShzBase and every public property a derived class adds are checked in
        ' order, and the first match wins.
        Dim ps As PropertyInfo() = Me.GetType().GetProperties()

        For i As Integer = 0 To ps.Length - 1
            Dim obj = ps(i).GetValue(Me, Nothing)

            If obj IsNot Nothing Then
                ' FlattenHierarchy is not set, so only a field declared on the value's own runtime
                ' type is found; other values are skipped.
                Dim field As FieldInfo = obj.GetType().GetField("TypeDataSetId", BindingFlags.Public Or BindingFlags.Static)
                If field IsNot Nothing Then
                    ' typeDataSetId must not be Nothing, and the field must hold an equal string;
                    ' with no match the result is Nothing.
                    If typeDataSetId.Equals(field.GetValue(obj)) Then
                        retDataSet = obj
                        Exit For
                    End If
                End If
                field = Nothing
            End If
            obj = Nothing
        Next

        ps = Nothing
        Return retDataSet
    End Function

    ''' <summary>
    ''' 各DataSetを１つのDataSetにまとめて取得する
    ''' </summary>
    Public Function GetAllDataSet() As DataSet
        Dim retDataSet As New DataSet()
        Dim ps As PropertyInfo() = Me.GetType().GetProperties()

        For i As Integer = 0 To ps.Length - 1
            Dim obj = ps(i).GetValue(Me, Nothing)

            ' Only types whose immediate base is DataSet qualify, such as typed DataSets; a plain
            ' DataSet or a class two levels down is skipped.
            If obj IsNot Nothing AndAlso obj.GetType().BaseType Is GetType(DataSet) Then
                ' Copy gives the result its own rows, so edits to the returned DataSet leave the
                ' held DataSets unchanged.
                retDataSet.Merge(DirectCast(obj, DataSet).Copy())
            End If
            obj = Nothing
        Next

        Return retDataSet
    End Function

    ''' <summary>
    ''' リソース解放
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim ps As PropertyInfo() = Me.GetType().GetProperties()

        For i As Integer = 0 To ps.Length - 1
            Dim obj = ps(i).GetValue(Me, Nothing)

            If obj IsNot Nothing AndAlso obj.GetType().BaseType Is GetType(DataSet) Then
                ' The properties keep their references to the disposed DataSets.
                DirectCast(obj, DataSet).Dispose()
            End If
            obj = Nothing
        Next

        ps = Nothing
    End Sub

    ''' <summary>
    ''' 指定された帳票・照会・表示・支援処理系のDataSetの（エンティティクラスの)情報を他のDataSetにコピーする
    ''' </summary>
    ''' <param name="sourceDs">コピー元</param>
    ''' <param name="destYoshikiResultData">コピー先</param>
    Protected Overloads Sub CopyDataTableToResultData(ByVal sourceDs As DataSet, ByVal destYoshikiResultData As ShzYoshikiSelectBaseResultData)
        If sourceDs Is Nothing Then
            Throw New ArgumentException("コピー元に Nothing が指定されています。", "sourceDs")
        End If
        If destYoshikiResultData Is Nothing Then
            Throw New ArgumentException("コピー先に Nothing が指定されています。", "destYoshikiResultData")
        End If

        Dim destProperties As PropertyInfo() = destYoshikiResultData.GetType().GetProperties()

        For i As Integer = 0 To destProperties.Length - 1
            Dim obj = destProperties(i).GetValue(destYoshikiResultData, Nothing)
            If obj IsNot Nothing Then
                Dim field As FieldInfo = obj.GetType().GetField("TypeDataSetId", BindingFlags.Public Or BindingFlags.Static)
                If field IsNot Nothing Then
                    Dim typeDataSetId As String = field.GetValue(obj).ToString()

                    ' FindDataSet returns the first property with this id, so two properties
                    ' sharing an id resolve to the same DataSet.
                    Dim destDs As DataSet = destYoshikiResultData.FindDataSet(typeDataSetId)
                    ' The destination needs at least one table: if its first table is named T,
                    ' rows come from sourceDs table T.
                    Dim sourceTable As DataTable = sourceDs.Tables(destDs.Tables(0).TableName)

                    If sourceTable IsNot Nothing Then
                        destDs.Merge(sourceTable)
                        ' Marks the merged rows Unchanged, so a later GetChanges does not report
                        ' them as additions.
                        destDs.AcceptChanges()
                    End If
                    sourceTable = Nothing
                    destDs = Nothing
                End If
                field = Nothing
            End If
            obj = Nothing
        Next

        destProperties = Nothing
    End Sub


End Class
