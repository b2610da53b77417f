Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerKazeiShiireData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiShiireRow
        Inherits Global.System.Data.DataRow
        
        Public Property KazeiShiireKingaku1DKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku1DKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku1E' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku1EKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku1F' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1FKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1FKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku1FKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku2D' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2DKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku2DKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku2E' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku2EKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku2F' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2FKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2FKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku2FKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku2FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku3' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku3D' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3DKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku3DKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku3E' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku3EKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku3F' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3FKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku3FKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku3FKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireShotokuName() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireShotokuName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireShotokuName' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku4() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku4' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku4D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
