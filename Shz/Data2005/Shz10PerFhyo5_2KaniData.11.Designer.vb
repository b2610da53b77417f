Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''２１Ｃ符号のない金額 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku21CMinashi() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CMinashiColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21CMinashi' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２１Ｃ金額 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２１Ｃ金額 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku21C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２１Ｃ区分 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２１Ｃ区分 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku21CKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21CKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２１Ｘ符号のない金額 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21XMinashi() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21XMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21XMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２１Ｘ符号のない金額 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku21XMinashi() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21XMinashiColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21XMinashi' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21XMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２１Ｘ金額 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２１Ｘ金額 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku21X() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21XColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ａ金額 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ａ金額 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku22A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ａ区分 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ａ区分 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku22AKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22AKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22AKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ｂ金額 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ｂ金額 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku22B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ｂ区分 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ｂ区分 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku22BKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22BKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22BKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ｃ金額 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ｃ金額 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku22C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ｃ区分 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ｃ区分 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku22CKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22CKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22CKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ｘ金額 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２２Ｘ金額 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku22X() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22XColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ａ金額 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ａ金額 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku23A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ａ区分 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ａ区分 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku23AKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23AKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23AKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ｂ金額 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ｂ金額 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku23B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ｂ区分 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ｂ区分 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku23BKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23BKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23BKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ｃ金額 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ｃ金額 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku23C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ｃ区分 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ｃ区分 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku23CKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23CKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23CKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ｘ金額 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２３Ｘ金額 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku23X() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23XColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２４Ａ金額 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２４Ａ金額 のプロパティ
        '''</summary>
        Public Property Fhyo5_2Kingaku24A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''２４Ａ区分 のプロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24AKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
