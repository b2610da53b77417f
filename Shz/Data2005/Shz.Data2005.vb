' Defines one table of a typed DataSet in memory: a table class that builds its columns and key,
' and a row class whose properties read and write those columns by name. The table's InitClass
' registers 91 columns in a fixed order and makes the pair JimushoID plus NaibuID a non-null,
' unique primary key. The table builds every row through NewRowFromBuilder, so its rows are
' T_ShzJigyoKazeiRow instances. That is what lets the row-event overrides and the typed factory
' cast without checking. Each column is reached on a row through two properties: an N-prefixed one
' that passes the raw Object, DBNull included, and a typed one that sends the stored value through
' a NullReplace helper. The row constructor caches its owning table so those properties can find
' column names.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class ShzJigyoKazeiData
    Inherits System.Data.DataSet
    
    Partial Public Class T_ShzJigyoKazeiDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the schema by adding columns in a fixed order, which sets each column's ordinal,
        ''' then adds the key constraint and null rules. All columns use MappingType.Element, so XML
        ''' written from the DataSet puts each value in a child element. A second call would fail,
        ''' because adding a column whose name already exists in the collection throws
        ''' DuplicateNameException.
        ''' </summary>
        Private Sub InitClass()
            ' JimushoID takes ordinal 0 and NaibuID ordinal 1. The third argument is Nothing, so
            ' neither column is computed from an expression, and both start with DBNull as their
            ' default value.
            Me.columnJimushoID = New System.Data.DataColumn("JimushoID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            ' The Decimal columns start here at ordinal 2, after the two ID columns. Ordinals then
            ' rise by one per Add, so code that reads cells by index depends on this exact order.
            Me.columnJigyoKazei1A = New System.Data.DataColumn("JigyoKazei1A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei1A)
            Me.columnJigyoKazei1B = New System.Data.DataColumn("JigyoKazei1B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei1B)
            Me.columnJigyoKazei1C = New System.Data.DataColumn("JigyoKazei1C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei1C)
            ' JigyoKazei2A follows 1C directly, and no 2B or 2C column is created. Asking a row
            ' for a column name that was never added, such as JigyoKazei2B, throws
            ' ArgumentException from the DataRow string indexer.
            Me.columnJigyoKazei2A = New System.Data.DataColumn("JigyoKazei2A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei2A)
            Me.columnJigyoKazei3A = New System.Data.DataColumn("JigyoKazei3A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei3A)
            Me.columnJigyoKazei3B = New System.Data.DataColumn("JigyoKazei3B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei3B)
            Me.columnJigyoKazei3C = New System.Data.DataColumn("JigyoKazei3C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei3C)
            ' Groups 4 to 7 create only an A column; groups 10, 16 and 17 skip B; groups 18, 22
            ' and 24 stop at B. The set of suffixes differs per number, so check this list before
            ' adding a property for a new name.
            Me.columnJigyoKazei4A = New System.Data.DataColumn("JigyoKazei4A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei4A)
            Me.columnJigyoKazei5A = New System.Data.DataColumn("JigyoKazei5A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei5A)
            Me.columnJigyoKazei6A = New System.Data.DataColumn("JigyoKazei6A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei6A)
            Me.columnJigyoKazei7A = New System.Data.DataColumn("JigyoKazei7A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei7A)
            Me.columnJigyoKazei8A = New System.Data.DataColumn("JigyoKazei8A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei8A)
            Me.columnJigyoKazei8B = New System.Data.DataColumn("JigyoKazei8B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei8B)
            Me.columnJigyoKazei8C = New System.Data.DataColumn("JigyoKazei8C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei8C)
            Me.columnJigyoKazei9A = New System.Data.DataColumn("JigyoKazei9A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei9A)
            Me.columnJigyoKazei9B = New System.Data.DataColumn("JigyoKazei9B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei9B)
            Me.columnJigyoKazei9C = New System.Data.DataColumn("JigyoKazei9C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei9C)
            Me.columnJigyoKazei10A = New System.Data.DataColumn("JigyoKazei10A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei10A)
            Me.columnJigyoKazei10C = New System.Data.DataColumn("JigyoKazei10C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei10C)
            Me.columnJigyoKazei11A = New System.Data.DataColumn("JigyoKazei11A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei11A)
            Me.columnJigyoKazei11B = New System.Data.DataColumn("JigyoKazei11B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei11B)
            Me.columnJigyoKazei11C = New System.Data.DataColumn("JigyoKazei11C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei11C)
            Me.columnJigyoKazei12A = New System.Data.DataColumn("JigyoKazei12A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei12A)
            Me.columnJigyoKazei12B = New System.Data.DataColumn("JigyoKazei12B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei12B)
            Me.columnJigyoKazei12C = New System.Data.DataColumn("JigyoKazei12C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei12C)
            Me.columnJigyoKazei13A = New System.Data.DataColumn("JigyoKazei13A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei13A)
            Me.columnJigyoKazei13B = New System.Data.DataColumn("JigyoKazei13B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei13B)
            Me.columnJigyoKazei13C = New System.Data.DataColumn("JigyoKazei13C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei13C)
            Me.columnJigyoKazei14A = New System.Data.DataColumn("JigyoKazei14A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei14A)
            Me.columnJigyoKazei14B = New System.Data.DataColumn("JigyoKazei14B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei14B)
            Me.columnJigyoKazei14C = New System.Data.DataColumn("JigyoKazei14C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei14C)
            Me.columnJigyoKazei15A = New System.Data.DataColumn("JigyoKazei15A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei15A)
            Me.columnJigyoKazei15B = New System.Data.DataColumn("JigyoKazei15B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei15B)
            Me.columnJigyoKazei16A = New System.Data.DataColumn("JigyoKazei16A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei16A)
            Me.columnJigyoKazei16C = New System.Data.DataColumn("JigyoKazei16C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei16C)
            Me.columnJigyoKazei17A = New System.Data.DataColumn("JigyoKazei17A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei17A)
            Me.columnJigyoKazei17C = New System.Data.DataColumn("JigyoKazei17C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei17C)
            Me.columnJigyoKazei18A = New System.Data.DataColumn("JigyoKazei18A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei18A)
            Me.columnJigyoKazei18B = New System.Data.DataColumn("JigyoKazei18B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei18B)
            Me.columnJigyoKazei19A = New System.Data.DataColumn("JigyoKazei19A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei19A)
            Me.columnJigyoKazei19B = New System.Data.DataColumn("JigyoKazei19B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei19B)
            Me.columnJigyoKazei19C = New System.Data.DataColumn("JigyoKazei19C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei19C)
            Me.columnJigyoKazei20A = New System.Data.DataColumn("JigyoKazei20A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei20A)
            Me.columnJigyoKazei20B = New System.Data.DataColumn("JigyoKazei20B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei20B)
            Me.columnJigyoKazei20C = New System.Data.DataColumn("JigyoKazei20C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei20C)
            Me.columnJigyoKazei21A = New System.Data.DataColumn("JigyoKazei21A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei21A)
            Me.columnJigyoKazei21B = New System.Data.DataColumn("JigyoKazei21B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei21B)
            Me.columnJigyoKazei21C = New System.Data.DataColumn("JigyoKazei21C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei21C)
            Me.columnJigyoKazei22A = New System.Data.DataColumn("JigyoKazei22A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei22A)
            Me.columnJigyoKazei22B = New System.Data.DataColumn("JigyoKazei22B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei22B)
            Me.columnJigyoKazei23A = New System.Data.DataColumn("JigyoKazei23A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei23A)
            Me.columnJigyoKazei23B = New System.Data.DataColumn("JigyoKazei23B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei23B)
            Me.columnJigyoKazei23C = New System.Data.DataColumn("JigyoKazei23C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei23C)
            Me.columnJigyoKazei24A = New System.Data.DataColumn("JigyoKazei24A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei24A)
            Me.columnJigyoKazei24B = New System.Data.DataColumn("JigyoKazei24B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei24B)
            ' From group 25 through 30, a String name column comes first and its Decimal A, B and
            ' C columns follow. JigyoKazeiName25 therefore sits at ordinal 57 and JigyoKazei25A at
            ' ordinal 58.
            Me.columnJigyoKazeiName25 = New System.Data.DataColumn("JigyoKazeiName25", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazeiName25)
            Me.columnJigyoKazei25A = New System.Data.DataColumn("JigyoKazei25A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei25A)
            Me.columnJigyoKazei25B = New System.Data.DataColumn("JigyoKazei25B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei25B)
            Me.columnJigyoKazei25C = New System.Data.DataColumn("JigyoKazei25C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei25C)
            Me.columnJigyoKazeiName26 = New System.Data.DataColumn("JigyoKazeiName26", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazeiName26)
            Me.columnJigyoKazei26A = New System.Data.DataColumn("JigyoKazei26A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei26A)
            Me.columnJigyoKazei26B = New System.Data.DataColumn("JigyoKazei26B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei26B)
            Me.columnJigyoKazei26C = New System.Data.DataColumn("JigyoKazei26C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei26C)
            Me.columnJigyoKazeiName27 = New System.Data.DataColumn("JigyoKazeiName27", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazeiName27)
            Me.columnJigyoKazei27A = New System.Data.DataColumn("JigyoKazei27A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei27A)
            Me.columnJigyoKazei27B = New System.Data.DataColumn("JigyoKazei27B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei27B)
            Me.columnJigyoKazei27C = New System.Data.DataColumn("JigyoKazei27C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei27C)
            Me.columnJigyoKazeiName28 = New System.Data.DataColumn("JigyoKazeiName28", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazeiName28)
            Me.columnJigyoKazei28A = New System.Data.DataColumn("JigyoKazei28A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei28A)
            Me.columnJigyoKazei28B = New System.Data.DataColumn("JigyoKazei28B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei28B)
            Me.columnJigyoKazei28C = New System.Data.DataColumn("JigyoKazei28C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei28C)
            Me.columnJigyoKazeiName29 = New System.Data.DataColumn("JigyoKazeiName29", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazeiName29)
            Me.columnJigyoKazei29A = New System.Data.DataColumn("JigyoKazei29A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei29A)
            Me.columnJigyoKazei29B = New System.Data.DataColumn("JigyoKazei29B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei29B)
            Me.columnJigyoKazei29C = New System.Data.DataColumn("JigyoKazei29C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei29C)
            Me.columnJigyoKazeiName30 = New System.Data.DataColumn("JigyoKazeiName30", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazeiName30)
            Me.columnJigyoKazei30A = New System.Data.DataColumn("JigyoKazei30A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei30A)
            Me.columnJigyoKazei30B = New System.Data.DataColumn("JigyoKazei30B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei30B)
            Me.columnJigyoKazei30C = New System.Data.DataColumn("JigyoKazei30C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei30C)
            ' Group 31 returns to the plain pattern with no String name column before its Decimal
            ' values.
            Me.columnJigyoKazei31A = New System.Data.DataColumn("JigyoKazei31A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei31A)
            Me.columnJigyoKazei31B = New System.Data.DataColumn("JigyoKazei31B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei31B)
            Me.columnJigyoKazei31C = New System.Data.DataColumn("JigyoKazei31C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei31C)
            Me.columnJigyoKazei32A = New System.Data.DataColumn("JigyoKazei32A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei32A)
            Me.columnJigyoKazei32B = New System.Data.DataColumn("JigyoKazei32B", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei32B)
            Me.columnJigyoKazei32C = New System.Data.DataColumn("JigyoKazei32C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei32C)
            Me.columnJigyoKazei33A = New System.Data.DataColumn("JigyoKazei33A", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKazei33A)
            ' Holds a byte array. With LastUpdateUserID and LastUpdateTime it forms the last three
            ' columns, ordinals 88 to 90 of 91.
            Me.columnRowVersion = New System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' Passing true makes this constraint the table's primary key over JimushoID and
            ' NaibuID together. One of the two values may repeat, but not the pair. For example,
            ' ("X", 1) and ("X", 2) can both be added, while a second ("X", 1) throws
            ' ConstraintException as long as the DataSet enforces constraints.
            Me.Constraints.Add(New System.Data.UniqueConstraint("ShzJigyoKazeiDataKey1", New System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' A row whose JimushoID or NaibuID is still DBNull is rejected with
            ' NoNullAllowedException when it is added to the table. Both key columns must
            ' therefore be set before Rows.Add.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a new Detached row that already has every column of this schema. All cells start
        ''' as DBNull, so the caller must fill both key columns and then add the row to Rows before
        ''' it takes part in the table or its constraints.
        ''' </summary>
        Public Function NewT_ShzJigyoKazeiRow() As T_ShzJigyoKazeiRow
            ' NewRow goes through NewRowFromBuilder below, which is why this cast cannot fail.
            Return CType(Me.NewRow,T_ShzJigyoKazeiRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every row it creates, whether from NewRow or while loading
        ''' data. Returning the typed row here guarantees that the casts in the factory and in the
        ''' event overrides succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New T_ShzJigyoKazeiRow(builder)
        End Function
        
        ''' <summary>
        ''' DataTable uses this type when it builds row arrays, for example in NewRowArray, so those
        ''' arrays hold T_ShzJigyoKazeiRow elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(T_ShzJigyoKazeiRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so handlers on the plain RowChanged event run before handlers on
        ''' the typed event. Both receive the same row and the same DataRowAction, such as Add,
        ''' Change or Commit.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_ShzJigyoKazeiRowChanged(Me, New T_ShzJigyoKazeiRowChangeEvent(CType(e.Row,T_ShzJigyoKazeiRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied. An exception thrown by a base or typed handler
        ''' propagates out of the call that made the change, so the change does not finish.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_ShzJigyoKazeiRowChanging(Me, New T_ShzJigyoKazeiRowChangeEvent(CType(e.Row,T_ShzJigyoKazeiRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By this point the row is in the Deleted state. Typed handlers that read current values,
        ''' for instance through JigyoKazei1A, throw DeletedRowInaccessibleException. Handlers must
        ''' read through the Original row version if they need the old values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_ShzJigyoKazeiRowDeleted(Me, New T_ShzJigyoKazeiRowChangeEvent(CType(e.Row,T_ShzJigyoKazeiRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, so its current values can still be read here,
        ''' unlike in the Deleted handler.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_ShzJigyoKazeiRowDeleting(Me, New T_ShzJigyoKazeiRowChangeEvent(CType(e.Row,T_ShzJigyoKazeiRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the collection at once, instead of marking it Deleted as row.Delete
        ''' does. A later data-adapter update therefore sees no delete for this row. Passing a row
        ''' that belongs to another table throws an exception from the collection.
        ''' </summary>
        Public Sub RemoveT_ShzJigyoKazeiRow(ByVal row As T_ShzJigyoKazeiRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class T_ShzJigyoKazeiRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build rows directly. The usual path is the
        ''' table's NewRowFromBuilder, which supplies a builder tied to this table.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already linked the row to its table through the builder.
            ' The typed table is cached here so every property below can reach its column objects.
            ' The cast fails with InvalidCastException if the builder belongs to some other table
            ' class.
            Me.tableT_ShzJigyoKazei = CType(Me.Table,T_ShzJigyoKazeiDataTable)
        End Sub
        
        ''' <summary>
        ''' Raw access to JimushoID. The getter returns the stored Object, which is DBNull.Value for
        ''' an empty cell, and the setter accepts DBNull.Value to clear the cell. The column
        ''' converts other values to String or rejects them.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                ' Looks the column up by its name on every access, through the table's column
                ' object, rather than by ordinal.
                Return Me(Me.tableT_ShzJigyoKazei.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to JimushoID. Unlike the Decimal getters below, this getter has no Try
        ''' block, so any exception raised by NullReplace.NStr reaches the caller unchanged.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableT_ShzJigyoKazei.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the NaibuID key cell. Writing DBNull.Value here leaves a row that is
        ''' rejected when added, because of the null rule set in InitClass.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to NaibuID. A stored 0 is a real key value, distinct from DBNull, and takes
        ''' part in the unique pair with JimushoID.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                ' Like the JimushoID getter, this has no Try block, so exceptions from
                ' NullReplace.NInt are not wrapped.
                Return NullReplace.NInt(Me(Me.tableT_ShzJigyoKazei.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to JigyoKazei1A, for callers that must tell an empty cell (DBNull.Value)
        ''' apart from a stored number.
        ''' </summary>
        Public Property NJigyoKazei1A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to JigyoKazei1A. The stored value goes through NullReplace.NDec. Only an
        ''' InvalidCastException from that call is turned into a StrongTypingException; other
        ''' exception types pass through as they are.
        ''' </summary>
        Public Property JigyoKazei1A() As Decimal
            Get
                Try 
                    ' The Return sits inside the Try so that a conversion failure is caught and
                    ' rethrown as the data-specific exception type.
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei1AColumn.ColumnName))
                Catch e As System.InvalidCastException
                    ' The original exception becomes the inner exception, so the real cast failure
                    ' stays visible. The fixed message string is passed as it stands.
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' Stores the Decimal boxed in the cell. A typed Decimal cannot carry DBNull, so
                ' clearing the cell goes through NJigyoKazei1A.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to JigyoKazei1B. It follows the same rules as NJigyoKazei1A: DBNull.Value is
        ''' returned for an empty cell and accepted on write.
        ''' </summary>
        Public Property NJigyoKazei1B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed JigyoKazei1B. A failed cast inside NullReplace.NDec is reported as
        ''' StrongTypingException wrapping the original exception.
        ''' </summary>
        Public Property JigyoKazei1B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei1BColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to JigyoKazei1C, the last column of group 1.
        ''' </summary>
        Public Property NJigyoKazei1C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed JigyoKazei1C, with the same Try and StrongTypingException wrapping as the other
        ''' Decimal getters.
        ''' </summary>
        Public Property JigyoKazei1C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei1CColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to JigyoKazei2A, the only column of group 2.
        ''' </summary>
        Public Property NJigyoKazei2A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei2AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed JigyoKazei2A. It is the one Decimal property for group 2, because InitClass
        ''' creates no 2B or 2C column.
        ''' </summary>
        Public Property JigyoKazei2A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei2AColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei2AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to JigyoKazei3A. Group 3 has all three suffixes, so A, B and C properties
        ''' follow.
        ''' </summary>
        Public Property NJigyoKazei3A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed JigyoKazei3A. An InvalidCastException from NullReplace.NDec surfaces as
        ''' StrongTypingException.
        ''' </summary>
        Public Property JigyoKazei3A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei3AColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to JigyoKazei3B. Writing DBNull.Value is allowed, since this column has no
        ''' null rule.
        ''' </summary>
        Public Property NJigyoKazei3B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed JigyoKazei3B. The setter boxes the Decimal into the cell, and the getter converts
        ''' through NullReplace.NDec inside the same Try block.
        ''' </summary>
        Public Property JigyoKazei3B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei3BColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to JigyoKazei3C. Callers get DBNull.Value rather than an exception when the
        ''' cell is empty, so they should compare against DBNull.Value before converting the result.
        ''' </summary>
        Public Property NJigyoKazei3C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
