Partial Public Class ShzNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_ShzNogyoKazeiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnNogyoKazei1A = New Global.System.Data.DataColumn("NogyoKazei1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei1A)
            Me.columnNogyoKazei1B = New Global.System.Data.DataColumn("NogyoKazei1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei1B)
            Me.columnNogyoKazei1C = New Global.System.Data.DataColumn("NogyoKazei1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei1C)
            Me.columnNogyoKazei2KajiA = New Global.System.Data.DataColumn("NogyoKazei2KajiA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei2KajiA)
            Me.columnNogyoKazei2KajiC = New Global.System.Data.DataColumn("NogyoKazei2KajiC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei2KajiC)
            Me.columnNogyoKazei2JigyoA = New Global.System.Data.DataColumn("NogyoKazei2JigyoA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei2JigyoA)
            Me.columnNogyoKazei2JigyoB = New Global.System.Data.DataColumn("NogyoKazei2JigyoB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei2JigyoB)
            Me.columnNogyoKazei2JigyoC = New Global.System.Data.DataColumn("NogyoKazei2JigyoC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei2JigyoC)
            Me.columnNogyoKazei3A = New Global.System.Data.DataColumn("NogyoKazei3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei3A)
            Me.columnNogyoKazei3B = New Global.System.Data.DataColumn("NogyoKazei3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei3B)
            Me.columnNogyoKazei3C = New Global.System.Data.DataColumn("NogyoKazei3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei3C)
            Me.columnNogyoKazeiMiseiC = New Global.System.Data.DataColumn("NogyoKazeiMiseiC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazeiMiseiC)
            Me.columnNogyoKazei4A = New Global.System.Data.DataColumn("NogyoKazei4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei4A)
            Me.columnNogyoKazei4B = New Global.System.Data.DataColumn("NogyoKazei4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei4B)
            Me.columnNogyoKazei4C = New Global.System.Data.DataColumn("NogyoKazei4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei4C)
            Me.columnNogyoKazei5A = New Global.System.Data.DataColumn("NogyoKazei5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei5A)
            Me.columnNogyoKazei6A = New Global.System.Data.DataColumn("NogyoKazei6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei6A)
            Me.columnNogyoKazei7A = New Global.System.Data.DataColumn("NogyoKazei7A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei7A)
            Me.columnNogyoKazei8A = New Global.System.Data.DataColumn("NogyoKazei8A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei8A)
            Me.columnNogyoKazei8B = New Global.System.Data.DataColumn("NogyoKazei8B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei8B)
            Me.columnNogyoKazei8C = New Global.System.Data.DataColumn("NogyoKazei8C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei8C)
            Me.columnNogyoKazei9A = New Global.System.Data.DataColumn("NogyoKazei9A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei9A)
            Me.columnNogyoKazei9B = New Global.System.Data.DataColumn("NogyoKazei9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei9B)
            Me.columnNogyoKazei9C = New Global.System.Data.DataColumn("NogyoKazei9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei9C)
            Me.columnNogyoKazei10A = New Global.System.Data.DataColumn("NogyoKazei10A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei10A)
            Me.columnNogyoKazei10B = New Global.System.Data.DataColumn("NogyoKazei10B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei10B)
            Me.columnNogyoKazei10C = New Global.System.Data.DataColumn("NogyoKazei10C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei10C)
            Me.columnNogyoKazei11A = New Global.System.Data.DataColumn("NogyoKazei11A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei11A)
            Me.columnNogyoKazei11B = New Global.System.Data.DataColumn("NogyoKazei11B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei11B)
            Me.columnNogyoKazei11C = New Global.System.Data.DataColumn("NogyoKazei11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei11C)
            Me.columnNogyoKazei12A = New Global.System.Data.DataColumn("NogyoKazei12A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei12A)
            Me.columnNogyoKazei12B = New Global.System.Data.DataColumn("NogyoKazei12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei12B)
            Me.columnNogyoKazei12C = New Global.System.Data.DataColumn("NogyoKazei12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei12C)
            Me.columnNogyoKazei13A = New Global.System.Data.DataColumn("NogyoKazei13A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei13A)
            Me.columnNogyoKazei13C = New Global.System.Data.DataColumn("NogyoKazei13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei13C)
            Me.columnNogyoKazei14A = New Global.System.Data.DataColumn("NogyoKazei14A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei14A)
            Me.columnNogyoKazei14C = New Global.System.Data.DataColumn("NogyoKazei14C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei14C)
            Me.columnNogyoKazei15A = New Global.System.Data.DataColumn("NogyoKazei15A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei15A)
            Me.columnNogyoKazei15C = New Global.System.Data.DataColumn("NogyoKazei15C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei15C)
            Me.columnNogyoKazei16A = New Global.System.Data.DataColumn("NogyoKazei16A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei16A)
            Me.columnNogyoKazei16C = New Global.System.Data.DataColumn("NogyoKazei16C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei16C)
            Me.columnNogyoKazei17A = New Global.System.Data.DataColumn("NogyoKazei17A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei17A)
            Me.columnNogyoKazei17B = New Global.System.Data.DataColumn("NogyoKazei17B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei17B)
            Me.columnNogyoKazei17C = New Global.System.Data.DataColumn("NogyoKazei17C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei17C)
            Me.columnNogyoKazei18A = New Global.System.Data.DataColumn("NogyoKazei18A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei18A)
            Me.columnNogyoKazei18C = New Global.System.Data.DataColumn("NogyoKazei18C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei18C)
            Me.columnNogyoKazei19A = New Global.System.Data.DataColumn("NogyoKazei19A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei19A)
            Me.columnNogyoKazei19B = New Global.System.Data.DataColumn("NogyoKazei19B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei19B)
            Me.columnNogyoKazei20A = New Global.System.Data.DataColumn("NogyoKazei20A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei20A)
            Me.columnNogyoKazei20B = New Global.System.Data.DataColumn("NogyoKazei20B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei20B)
            Me.columnNogyoKazei21A = New Global.System.Data.DataColumn("NogyoKazei21A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei21A)
            Me.columnNogyoKazei21B = New Global.System.Data.DataColumn("NogyoKazei21B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei21B)
            Me.columnNogyoKazei21C = New Global.System.Data.DataColumn("NogyoKazei21C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei21C)
            Me.columnNogyoKazei22A = New Global.System.Data.DataColumn("NogyoKazei22A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei22A)
            Me.columnNogyoKazei22B = New Global.System.Data.DataColumn("NogyoKazei22B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei22B)
            Me.columnNogyoKazei22C = New Global.System.Data.DataColumn("NogyoKazei22C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei22C)
            Me.columnNogyoKazei23A = New Global.System.Data.DataColumn("NogyoKazei23A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei23A)
            Me.columnNogyoKazei23B = New Global.System.Data.DataColumn("NogyoKazei23B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei23B)
            Me.columnNogyoKazei24A = New Global.System.Data.DataColumn("NogyoKazei24A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei24A)
            Me.columnNogyoKazei24B = New Global.System.Data.DataColumn("NogyoKazei24B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei24B)
            Me.columnNogyoKazei24C = New Global.System.Data.DataColumn("NogyoKazei24C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei24C)
            Me.columnNogyoKazei25A = New Global.System.Data.DataColumn("NogyoKazei25A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei25A)
            Me.columnNogyoKazei25B = New Global.System.Data.DataColumn("NogyoKazei25B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei25B)
            Me.columnNogyoKazei25C = New Global.System.Data.DataColumn("NogyoKazei25C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei25C)
            Me.columnNogyoKazei26A = New Global.System.Data.DataColumn("NogyoKazei26A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei26A)
            Me.columnNogyoKazei26B = New Global.System.Data.DataColumn("NogyoKazei26B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei26B)
            Me.columnNogyoKazeiName27 = New Global.System.Data.DataColumn("NogyoKazeiName27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazeiName27)
            Me.columnNogyoKazei27A = New Global.System.Data.DataColumn("NogyoKazei27A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei27A)
            Me.columnNogyoKazei27B = New Global.System.Data.DataColumn("NogyoKazei27B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei27B)
            Me.columnNogyoKazei27C = New Global.System.Data.DataColumn("NogyoKazei27C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei27C)
            Me.columnNogyoKazeiName28 = New Global.System.Data.DataColumn("NogyoKazeiName28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazeiName28)
            Me.columnNogyoKazei28A = New Global.System.Data.DataColumn("NogyoKazei28A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei28A)
            Me.columnNogyoKazei28B = New Global.System.Data.DataColumn("NogyoKazei28B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei28B)
            Me.columnNogyoKazei28C = New Global.System.Data.DataColumn("NogyoKazei28C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei28C)
            Me.columnNogyoKazeiName29 = New Global.System.Data.DataColumn("NogyoKazeiName29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazeiName29)
            Me.columnNogyoKazei29A = New Global.System.Data.DataColumn("NogyoKazei29A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei29A)
            Me.columnNogyoKazei29B = New Global.System.Data.DataColumn("NogyoKazei29B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei29B)
            Me.columnNogyoKazei29C = New Global.System.Data.DataColumn("NogyoKazei29C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei29C)
            Me.columnNogyoKazei30A = New Global.System.Data.DataColumn("NogyoKazei30A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei30A)
            Me.columnNogyoKazei30B = New Global.System.Data.DataColumn("NogyoKazei30B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei30B)
            Me.columnNogyoKazei30C = New Global.System.Data.DataColumn("NogyoKazei30C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei30C)
            Me.columnNogyoKazei31A = New Global.System.Data.DataColumn("NogyoKazei31A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei31A)
            Me.columnNogyoKazei31B = New Global.System.Data.DataColumn("NogyoKazei31B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei31B)
            Me.columnNogyoKazei31C = New Global.System.Data.DataColumn("NogyoKazei31C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei31C)
            Me.columnNogyoKazei32A = New Global.System.Data.DataColumn("NogyoKazei32A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei32A)
            Me.columnNogyoKazei33A = New Global.System.Data.DataColumn("NogyoKazei33A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei33A)
            Me.columnNogyoKazei34A = New Global.System.Data.DataColumn("NogyoKazei34A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei34A)
            Me.columnNogyoKazei35A = New Global.System.Data.DataColumn("NogyoKazei35A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei35A)
            Me.columnNogyoKazei36A = New Global.System.Data.DataColumn("NogyoKazei36A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei36A)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ShzNogyoKazeiDataKey1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnRowVersion.ReadOnly = true
        End Sub
        
        Public Function NewT_ShzNogyoKazeiRow() As T_ShzNogyoKazeiRow
            Return CType(Me.NewRow,T_ShzNogyoKazeiRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzNogyoKazeiRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzNogyoKazeiRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ShzNogyoKazeiRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzNogyoKazeiRowChanged(Me, New T_ShzNogyoKazeiRowChangeEvent(CType(e.Row,T_ShzNogyoKazeiRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzNogyoKazeiRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzNogyoKazeiRowChanging(Me, New T_ShzNogyoKazeiRowChangeEvent(CType(e.Row,T_ShzNogyoKazeiRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzNogyoKazeiRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzNogyoKazeiRowDeleted(Me, New T_ShzNogyoKazeiRowChangeEvent(CType(e.Row,T_ShzNogyoKazeiRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzNogyoKazeiRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzNogyoKazeiRowDeleting(Me, New T_ShzNogyoKazeiRowChangeEvent(CType(e.Row,T_ShzNogyoKazeiRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveT_ShzNogyoKazeiRow(ByVal row As T_ShzNogyoKazeiRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class T_ShzNogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzNogyoKazei As T_ShzNogyoKazeiDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzNogyoKazei = CType(Me.Table,T_ShzNogyoKazeiDataTable)
        End Sub
        
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNogyoKazei.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzNogyoKazei.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei1A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei1B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei1C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei2KajiA() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei2KajiAColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei2KajiAColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2KajiA() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei2KajiAColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei2KajiAColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei2KajiC() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei2KajiCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei2KajiCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2KajiC() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei2KajiCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei2KajiCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei2JigyoA() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoAColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoAColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoA() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoAColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoAColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
