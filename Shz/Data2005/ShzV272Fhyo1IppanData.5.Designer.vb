Partial Public Class ShzV272Fhyo1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272Fhyo1IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku5B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku5B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku5BKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku5BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku5C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku5C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku5CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku5CKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku5D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku5D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku5_1A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5_1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku5_1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku5_1B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5_1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku5_1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku5_1C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5_1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku5_1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku5_1D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5_1D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku5_1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku5_2C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5_2C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku5_2C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_2CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku5_2D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5_2D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku5_2D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku6A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku6A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku6A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku6B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku6B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku6B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku6C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku6C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku6C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku6D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku6D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku6D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku7A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku7A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku7A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku7B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku7B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku7B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku7C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku7C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku7C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku7D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku7D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku7D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku8A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku8A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku8A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku8B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku8B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku8B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
