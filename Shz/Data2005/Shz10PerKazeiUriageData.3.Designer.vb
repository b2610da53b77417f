Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class Shz10PerKazeiUriageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiUriageRow
        Inherits Global.System.Data.DataRow
        
        '課税売上金額４D
        Public Property KazeiUriageKingaku4D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku4D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku4E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku4E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku4E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku4F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku4F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku4F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku4FKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku4FKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku4FKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku5() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku5D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku5D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku5D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku5E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku5E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku5E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku5F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku5F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku5F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku5FKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku5FKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku5FKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku6() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku6D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku6D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku6D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku6E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku6E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku6E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku6F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku6F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku6F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku7() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku7D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku7D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku7D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku7E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku7E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku7E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku7F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku7F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku7F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku7FKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku7FKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku7FKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku7FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku8() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku8D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku8D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku8D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku8E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku8E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku8E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku8F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8FColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
