Option Strict Off
Option Explicit On

Partial Public Class ShzVR030Fhyo1_3IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo1_3IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR030Fhyo1_3IppanRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku1_1A As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku1_1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku1_1B As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku1_1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku1_1C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku1_2B As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku1_2BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku1_2C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku2A As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku2AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku2B As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku2BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku2C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku3A As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku3AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku3B As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku3BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku3C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku4A As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku4AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku4B As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku4BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku4C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku5A As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku5AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku5B As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku5BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku5C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku5_1A As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku5_1B As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku5_1C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku5_2B As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku5_2C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku6A As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku6B As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku6C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku7A As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku7B As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku7C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku8C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku9C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku10C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku10CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku11C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku11CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo1_3Kingaku13C As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku5BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku5BKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku5C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku5_1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku5_1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku5_1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku5_1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku5_1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku5_1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku5_2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku5_2B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku5_2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku5_2C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku6A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku6B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku6C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku7A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku7BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku7B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku7C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku8C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku9C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku10C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku10CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku10CKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku11C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku11CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku11CKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku12C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo1_3Kingaku13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_3Kingaku13C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzVR030Fhyo1_3IppanRow
            Get
                Return CType(Me.Rows(index),T_ShzVR030Fhyo1_3IppanRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR030Fhyo1_3IppanRowChanging As T_ShzVR030Fhyo1_3IppanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR030Fhyo1_3IppanRowChanged As T_ShzVR030Fhyo1_3IppanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR030Fhyo1_3IppanRowDeleting As T_ShzVR030Fhyo1_3IppanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR030Fhyo1_3IppanRowDeleted As T_ShzVR030Fhyo1_3IppanRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_ShzVR030Fhyo1_3IppanRow(ByVal row As T_ShzVR030Fhyo1_3IppanRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzVR030Fhyo1_3IppanRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Fhyo1_3Kingaku1A As Decimal, ByVal Fhyo1_3Kingaku1AKbn As Boolean, ByVal Fhyo1_3Kingaku1B As Decimal, ByVal Fhyo1_3Kingaku1BKbn As Boolean, ByVal Fhyo1_3Kingaku1C As Decimal, ByVal Fhyo1_3Kingaku1_1A As Decimal, ByVal Fhyo1_3Kingaku1_1AKbn As Boolean, ByVal Fhyo1_3Kingaku1_1B As Decimal, ByVal Fhyo1_3Kingaku1_1BKbn As Boolean, ByVal Fhyo1_3Kingaku1_1C As Decimal, ByVal Fhyo1_3Kingaku1_2B As Decimal, ByVal Fhyo1_3Kingaku1_2BKbn As Boolean, ByVal Fhyo1_3Kingaku1_2C As Decimal, ByVal Fhyo1_3Kingaku2A As Decimal, ByVal Fhyo1_3Kingaku2AKbn As Boolean, ByVal Fhyo1_3Kingaku2B As Decimal, ByVal Fhyo1_3Kingaku2BKbn As Boolean, ByVal Fhyo1_3Kingaku2C As Decimal, ByVal Fhyo1_3Kingaku3A As Decimal, ByVal Fhyo1_3Kingaku3AKbn As Boolean, ByVal Fhyo1_3Kingaku3B As Decimal, ByVal Fhyo1_3Kingaku3BKbn As Boolean, ByVal Fhyo1_3Kingaku3C As Decimal, ByVal Fhyo1_3Kingaku4A As Decimal, ByVal Fhyo1_3Kingaku4AKbn As Boolean, ByVal Fhyo1_3Kingaku4B As Decimal, ByVal Fhyo1_3Kingaku4BKbn As Boolean, ByVal Fhyo1_3Kingaku4C As Decimal, ByVal Fhyo1_3Kingaku5A As Decimal, ByVal Fhyo1_3Kingaku5AKbn As Boolean, ByVal Fhyo1_3Kingaku5B As Decimal, ByVal Fhyo1_3Kingaku5BKbn As Boolean, ByVal Fhyo1_3Kingaku5C As Decimal, ByVal Fhyo1_3Kingaku5_1A As Decimal, ByVal Fhyo1_3Kingaku5_1B As Decimal, ByVal Fhyo1_3Kingaku5_1C As Decimal, ByVal Fhyo1_3Kingaku5_2B As Decimal, ByVal Fhyo1_3Kingaku5_2C As Decimal, ByVal Fhyo1_3Kingaku6A As Decimal, ByVal Fhyo1_3Kingaku6B As Decimal, ByVal Fhyo1_3Kingaku6C As Decimal, ByVal Fhyo1_3Kingaku7A As Decimal, ByVal Fhyo1_3Kingaku7B As Decimal, ByVal Fhyo1_3Kingaku7C As Decimal, ByVal Fhyo1_3Kingaku8C As Decimal, ByVal Fhyo1_3Kingaku9C As Decimal, ByVal Fhyo1_3Kingaku10C As Decimal, ByVal Fhyo1_3Kingaku10CKbn As Boolean, ByVal Fhyo1_3Kingaku11C As Decimal, ByVal Fhyo1_3Kingaku11CKbn As Boolean, ByVal Fhyo1_3Kingaku12C As Decimal, ByVal Fhyo1_3Kingaku13C As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As T_ShzVR030Fhyo1_3IppanRow
            Dim rowT_ShzVR030Fhyo1_3IppanRow As T_ShzVR030Fhyo1_3IppanRow = CType(Me.NewRow,T_ShzVR030Fhyo1_3IppanRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo1_3Kingaku1A, Fhyo1_3Kingaku1AKbn, Fhyo1_3Kingaku1B, Fhyo1_3Kingaku1BKbn, Fhyo1_3Kingaku1C, Fhyo1_3Kingaku1_1A, Fhyo1_3Kingaku1_1AKbn, Fhyo1_3Kingaku1_1B, Fhyo1_3Kingaku1_1BKbn, Fhyo1_3Kingaku1_1C, Fhyo1_3Kingaku1_2B, Fhyo1_3Kingaku1_2BKbn, Fhyo1_3Kingaku1_2C, Fhyo1_3Kingaku2A, Fhyo1_3Kingaku2AKbn, Fhyo1_3Kingaku2B, Fhyo1_3Kingaku2BKbn, Fhyo1_3Kingaku2C, Fhyo1_3Kingaku3A, Fhyo1_3Kingaku3AKbn, Fhyo1_3Kingaku3B, Fhyo1_3Kingaku3BKbn, Fhyo1_3Kingaku3C, Fhyo1_3Kingaku4A, Fhyo1_3Kingaku4AKbn, Fhyo1_3Kingaku4B, Fhyo1_3Kingaku4BKbn, Fhyo1_3Kingaku4C, Fhyo1_3Kingaku5A, Fhyo1_3Kingaku5AKbn, Fhyo1_3Kingaku5B, Fhyo1_3Kingaku5BKbn, Fhyo1_3Kingaku5C, Fhyo1_3Kingaku5_1A, Fhyo1_3Kingaku5_1B, Fhyo1_3Kingaku5_1C, Fhyo1_3Kingaku5_2B, Fhyo1_3Kingaku5_2C, Fhyo1_3Kingaku6A, Fhyo1_3Kingaku6B, Fhyo1_3Kingaku6C, Fhyo1_3Kingaku7A, Fhyo1_3Kingaku7B, Fhyo1_3Kingaku7C, Fhyo1_3Kingaku8C, Fhyo1_3Kingaku9C, Fhyo1_3Kingaku10C, Fhyo1_3Kingaku10CKbn, Fhyo1_3Kingaku11C, Fhyo1_3Kingaku11CKbn, Fhyo1_3Kingaku12C, Fhyo1_3Kingaku13C, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzVR030Fhyo1_3IppanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzVR030Fhyo1_3IppanRow)
            Return rowT_ShzVR030Fhyo1_3IppanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzVR030Fhyo1_3IppanRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzVR030Fhyo1_3IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzVR030Fhyo1_3IppanDataTable = CType(MyBase.Clone,T_ShzVR030Fhyo1_3IppanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzVR030Fhyo1_3IppanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo1_3Kingaku1A = MyBase.Columns("Fhyo1_3Kingaku1A")
            Me.columnFhyo1_3Kingaku1AKbn = MyBase.Columns("Fhyo1_3Kingaku1AKbn")
            Me.columnFhyo1_3Kingaku1B = MyBase.Columns("Fhyo1_3Kingaku1B")
            Me.columnFhyo1_3Kingaku1BKbn = MyBase.Columns("Fhyo1_3Kingaku1BKbn")
            Me.columnFhyo1_3Kingaku1C = MyBase.Columns("Fhyo1_3Kingaku1C")
            Me.columnFhyo1_3Kingaku1_1A = MyBase.Columns("Fhyo1_3Kingaku1_1A")
            Me.columnFhyo1_3Kingaku1_1AKbn = MyBase.Columns("Fhyo1_3Kingaku1_1AKbn")
            Me.columnFhyo1_3Kingaku1_1B = MyBase.Columns("Fhyo1_3Kingaku1_1B")
            Me.columnFhyo1_3Kingaku1_1BKbn = MyBase.Columns("Fhyo1_3Kingaku1_1BKbn")
            Me.columnFhyo1_3Kingaku1_1C = MyBase.Columns("Fhyo1_3Kingaku1_1C")
            Me.columnFhyo1_3Kingaku1_2B = MyBase.Columns("Fhyo1_3Kingaku1_2B")
            Me.columnFhyo1_3Kingaku1_2BKbn = MyBase.Columns("Fhyo1_3Kingaku1_2BKbn")
            Me.columnFhyo1_3Kingaku1_2C = MyBase.Columns("Fhyo1_3Kingaku1_2C")
            Me.columnFhyo1_3Kingaku2A = MyBase.Columns("Fhyo1_3Kingaku2A")
            Me.columnFhyo1_3Kingaku2AKbn = MyBase.Columns("Fhyo1_3Kingaku2AKbn")
            Me.columnFhyo1_3Kingaku2B = MyBase.Columns("Fhyo1_3Kingaku2B")
            Me.columnFhyo1_3Kingaku2BKbn = MyBase.Columns("Fhyo1_3Kingaku2BKbn")
            Me.columnFhyo1_3Kingaku2C = MyBase.Columns("Fhyo1_3Kingaku2C")
            Me.columnFhyo1_3Kingaku3A = MyBase.Columns("Fhyo1_3Kingaku3A")
            Me.columnFhyo1_3Kingaku3AKbn = MyBase.Columns("Fhyo1_3Kingaku3AKbn")
            Me.columnFhyo1_3Kingaku3B = MyBase.Columns("Fhyo1_3Kingaku3B")
            Me.columnFhyo1_3Kingaku3BKbn = MyBase.Columns("Fhyo1_3Kingaku3BKbn")
            Me.columnFhyo1_3Kingaku3C = MyBase.Columns("Fhyo1_3Kingaku3C")
            Me.columnFhyo1_3Kingaku4A = MyBase.Columns("Fhyo1_3Kingaku4A")
            Me.columnFhyo1_3Kingaku4AKbn = MyBase.Columns("Fhyo1_3Kingaku4AKbn")
            Me.columnFhyo1_3Kingaku4B = MyBase.Columns("Fhyo1_3Kingaku4B")
            Me.columnFhyo1_3Kingaku4BKbn = MyBase.Columns("Fhyo1_3Kingaku4BKbn")
            Me.columnFhyo1_3Kingaku4C = MyBase.Columns("Fhyo1_3Kingaku4C")
            Me.columnFhyo1_3Kingaku5A = MyBase.Columns("Fhyo1_3Kingaku5A")
            Me.columnFhyo1_3Kingaku5AKbn = MyBase.Columns("Fhyo1_3Kingaku5AKbn")
            Me.columnFhyo1_3Kingaku5B = MyBase.Columns("Fhyo1_3Kingaku5B")
            Me.columnFhyo1_3Kingaku5BKbn = MyBase.Columns("Fhyo1_3Kingaku5BKbn")
            Me.columnFhyo1_3Kingaku5C = MyBase.Columns("Fhyo1_3Kingaku5C")
            Me.columnFhyo1_3Kingaku5_1A = MyBase.Columns("Fhyo1_3Kingaku5_1A")
            Me.columnFhyo1_3Kingaku5_1B = MyBase.Columns("Fhyo1_3Kingaku5_1B")
            Me.columnFhyo1_3Kingaku5_1C = MyBase.Columns("Fhyo1_3Kingaku5_1C")
            Me.columnFhyo1_3Kingaku5_2B = MyBase.Columns("Fhyo1_3Kingaku5_2B")
            Me.columnFhyo1_3Kingaku5_2C = MyBase.Columns("Fhyo1_3Kingaku5_2C")
            Me.columnFhyo1_3Kingaku6A = MyBase.Columns("Fhyo1_3Kingaku6A")
            Me.columnFhyo1_3Kingaku6B = MyBase.Columns("Fhyo1_3Kingaku6B")
            Me.columnFhyo1_3Kingaku6C = MyBase.Columns("Fhyo1_3Kingaku6C")
            Me.columnFhyo1_3Kingaku7A = MyBase.Columns("Fhyo1_3Kingaku7A")
            Me.columnFhyo1_3Kingaku7B = MyBase.Columns("Fhyo1_3Kingaku7B")
            Me.columnFhyo1_3Kingaku7C = MyBase.Columns("Fhyo1_3Kingaku7C")
            Me.columnFhyo1_3Kingaku8C = MyBase.Columns("Fhyo1_3Kingaku8C")
            Me.columnFhyo1_3Kingaku9C = MyBase.Columns("Fhyo1_3Kingaku9C")
            Me.columnFhyo1_3Kingaku10C = MyBase.Columns("Fhyo1_3Kingaku10C")
            Me.columnFhyo1_3Kingaku10CKbn = MyBase.Columns("Fhyo1_3Kingaku10CKbn")
            Me.columnFhyo1_3Kingaku11C = MyBase.Columns("Fhyo1_3Kingaku11C")
            Me.columnFhyo1_3Kingaku11CKbn = MyBase.Columns("Fhyo1_3Kingaku11CKbn")
            Me.columnFhyo1_3Kingaku12C = MyBase.Columns("Fhyo1_3Kingaku12C")
            Me.columnFhyo1_3Kingaku13C = MyBase.Columns("Fhyo1_3Kingaku13C")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
