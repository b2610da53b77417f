Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Public Class ShzVR030Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzVR030Fhyo2_2Ippan As T_ShzVR030Fhyo2_2IppanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku10BKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku10BKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku10C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku10C' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku10CKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku10CKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku10X() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku10X' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku11C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku11C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku11C' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku11X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku11XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku11X() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku11XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku11X' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12C' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12CKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12CKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12X() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12X' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku13C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku13C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku13C' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku13X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku13XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku13X() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku13XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku13X' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku14A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku14A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku14A' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku14B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku14B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku14B' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku14C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku14C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku14C' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku14X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku14X() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku14X' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku15A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku15A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku15A' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku15B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku15B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku15B' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku15C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku15C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku15C' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku15X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku15X() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku15X' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku16A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku16A' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
