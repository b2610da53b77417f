Option Strict Off
Option Explicit On

Partial Public Class Shz10PerKazeiUriageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiUriageRow
        Inherits Global.System.Data.DataRow
        
        Public Property KazeiUriageKingaku1DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku1DKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku1E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku1E' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku1EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku1EKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku1F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku1F' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1FKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku1FKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku1FKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku2D' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku2DKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku2E' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku2EKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku2F' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2FKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2FKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku2FKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku2FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku3' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku3D' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku3DKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku3E' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku3EKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku3F' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3FKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3FKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku3FKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageShotokuName() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageShotokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageShotokuName' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku4() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku4' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku4D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
