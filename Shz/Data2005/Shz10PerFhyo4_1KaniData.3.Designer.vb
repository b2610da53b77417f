Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo4_1KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo4_1KaniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku3X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku3X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku3X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku3D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku3D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku3D' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku3E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku3E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku3E' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku3F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku3F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku3F' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku4X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku4X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku4X' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku4D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku4D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku4D' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku4DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku4DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku4DKbn' の値は DBNu" & _ 
                            "llです。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku4E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku4E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku4E' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku4EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku4EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku4EKbn' の値は DBNu" & _ 
                            "llです。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku4F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku4F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku4F' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku4FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku5X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku5X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku5X' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku5D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku5D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku5D' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku5DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku5DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku5DKbn' の値は DBNu" & _ 
                            "llです。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku5E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku5E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku5E' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku5EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku5EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku5EKbn' の値は DBNu" & _ 
                            "llです。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku5F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku5F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku5F' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku5FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku6X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku6X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku6X' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku6D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku6D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku6D' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku6E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku6E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku6E' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku6F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku6F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku6F' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku6FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku7X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7XColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
