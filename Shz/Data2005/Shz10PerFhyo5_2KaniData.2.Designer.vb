Partial Public Class Shz10PerFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T_Shz10PerFhyo5_2KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo5_2KaniRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku1CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku1X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku2A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku2B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku2C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku2X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku3A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku3B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku3C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku3X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku4A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku4B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku4C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku4X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku5A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku5B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku5C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku5X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku7A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku7B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku7C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku7X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku8A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku8B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku8C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku8X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku9A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku9B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku9C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku9X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku10A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku10B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku10C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku10X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku11A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku11B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku11C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku11X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku12A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku12B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku12X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku13A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku13B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku13C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku13X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21AMinashi As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21BMinashi As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21CMinashi As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21XMinashi As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku31A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku31AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku31B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku31BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku31C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku31CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku31X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku32A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku32AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku32B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku32BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku32C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku32CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku32X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku33A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku33AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku33B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku33BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku33C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku33CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku33X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku34A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku34AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku34B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku34BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku34C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku34CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku34X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku35A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku35AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku35B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku35BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku35C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku35CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku35X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku36A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku36AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku36B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku36BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku36C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku36CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku36X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki37A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki37AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku37A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku37AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki37B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki37BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku37B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku37BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki37C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki37CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku37C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku37CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki37X As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki37XKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku37X As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz10PerFhyo5_2Kani"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1AKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1BKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku1CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1CKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku1XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku2B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku2C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku2XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku2X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku3B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku3C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku3XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku3X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku4A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku4B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku4C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku4XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku4X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku5A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku5B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku5C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku5XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku5X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku6AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6AKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku6BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6BKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_2Kingaku6CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6CKbn
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz10PerFhyo5_2KaniRowChanging As T_Shz10PerFhyo5_2KaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz10PerFhyo5_2KaniRowChanged As T_Shz10PerFhyo5_2KaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz10PerFhyo5_2KaniRowDeleting As T_Shz10PerFhyo5_2KaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz10PerFhyo5_2KaniRowDeleted As T_Shz10PerFhyo5_2KaniRowChangeEventHandler
        
    End Class
    
End Class
