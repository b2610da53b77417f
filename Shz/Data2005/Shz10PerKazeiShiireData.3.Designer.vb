Option Strict Off
Option Explicit On

Partial Public Class Shz10PerKazeiShiireData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiShiireRow
        Inherits Global.System.Data.DataRow
        
        Public Property KazeiShiireKingaku4D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku4D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku4E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku4E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku4E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku4F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku4F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku4F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku4FKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku4FKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku4FKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku5() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku5' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku5D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku5D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku5D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku5E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku5E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku5E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku5F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku5F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku5F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku5FKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku5FKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku5FKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku6' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku6D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku6D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku6E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku6E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku6F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku6F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku7() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku7' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku7D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku7D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku7D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku7E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku7E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku7E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku7F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku7F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku7F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku7FKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku7FKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku7FKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku7FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku8() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku8' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku8D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku8D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku8D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku8E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku8E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku8E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku8F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8FColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
