Partial Public Class Shz10PerFhyo1_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo1_2IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo1_2Kingaku7A() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku7A' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku7B() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku7B() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku7B' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku7C() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku7C() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku7C' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku7X() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku7X() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku7X' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku8A() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku8A() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku8A' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku8B() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku8B() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku8B' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku8C() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku8C() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku8C' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku8X() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku8X() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku8X' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku8XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku9A() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku9A() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku9A' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku9B() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku9B() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku9B' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku9C() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku9C() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku9C' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku9X() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku9X() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku9X' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku9XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku11B() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku11B() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku11B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku11BKbn() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku11BKbn() As Global.System.Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku11BKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku11C() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku11C() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku11C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku11CKbn() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku11CKbn() As Global.System.Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku11CKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku11X() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku11X() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku11X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku12B() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku12B() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku12B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku12BKbn() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku12BKbn() As Global.System.Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku12BKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku12C() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku12C() As Global.System.Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku12C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku12CKbn() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
