Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework

Partial Public Class Shz10PerFhyo5_1KaniData
    Inherits Global.System.Data.DataSet
    Partial Public Class T_Shz10PerFhyo5_1KaniRow
        Inherits Global.System.Data.DataRow

        Public Property Fhyo5_1Kingaku24X() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku24X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku24D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku24D() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku24D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku24DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24DKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku24DKbn() As Boolean
            Get
                Try
                    Return Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku24DKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24DKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku24E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24EColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku24E() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku24E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku24EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24EKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku24EKbn() As Boolean
            Get
                Try
                    Return Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku24EKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24EKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku24F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24FColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku24F() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku24F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku25X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25XColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku25X() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku25X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku25D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku25D() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku25D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku25DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25DKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku25DKbn() As Boolean
            Get
                Try
                    Return Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku25DKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25DKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku25E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25EColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku25E() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku25E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku25EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25EKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku25EKbn() As Boolean
            Get
                Try
                    Return Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku25EKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25EKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku25F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25FColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku25F() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku25F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku25FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku26X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26XColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku26X() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku26X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku26D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku26D() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku26D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku26DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26DKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku26DKbn() As Boolean
            Get
                Try
                    Return Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku26DKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26DKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku26E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26EColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku26E() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku26E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku26EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26EKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku26EKbn() As Boolean
            Get
                Try
                    Return Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku26EKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26EKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku26F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26FColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku26F() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku26F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku26FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku27X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27XColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku27X() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku27X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku27D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku27D() As Decimal
            Get
                Try
                    Return Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku27D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku27DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27DKbnColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
