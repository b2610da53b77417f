Option Strict Off
Option Explicit On

Partial Public Class ShzVR060KazeiShiireData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiShiireRow
        Inherits Global.System.Data.DataRow
        
        Public Property KazeiShiireKingaku5G() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5GColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku5G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku6() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku6D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku6D' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku6E() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku6E' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku6F() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku6F' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku6G() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6GColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku6G' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku7() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku7() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku7D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku7D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku7D' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku7E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku7E() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku7E' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku7F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku7F() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku7F' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku7G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku7G() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7GColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku7G' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku7GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku8() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku8() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku8D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku8D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku8D' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku8E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku8E() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku8E' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku8F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku8F() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku8F' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku8G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku8G() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8GColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku8G' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku8GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku9() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku9() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku9D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku9D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku9D' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku9E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku9E() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku9E' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku9F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku9F() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku9F' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku9G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku9G() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9GColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku9G' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku10() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku10() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku10' の値は DBNu" &  _
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
