Option Strict Off
Option Explicit On

Partial Public Class ShzVR060KazeiShiireData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiShiireRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku2G' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2GKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2GKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2GKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2GKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2GKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku2GKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2GKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku3' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku3D' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku3DKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku3E' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3EKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku3EKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku3F' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3FKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3FKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku3FKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku3G' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3GKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3GKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3GKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3GKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3GKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku3GKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3GKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireShotokuName() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireShotokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireShotokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireShotokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireShotokuName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku4() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku4' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku4D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku4D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku4D' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku4E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku4E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku4E' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku4F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku4F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku4F' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku4G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku4G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku4G' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku5() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku5' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku5D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku5D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku5D' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku5E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku5E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku5E' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku5F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku5F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku5F' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku5G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5GColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
