Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Public Class Shz10PerFhyo5_1KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo5_1KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5_1Kingaku18X() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku18X' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku18D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku18D() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku18D' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku18DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku18DKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku18DKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku18E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku18E() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku18E' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku18EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku18EKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku18EKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku18F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku18F() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku18F' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku18FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku19X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku19X() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku19X' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku19D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku19D() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku19D' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku19DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku19DKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku19DKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku19E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku19E() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku19E' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku19EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku19EKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku19EKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku19F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku19F() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku19F' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku19FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku20X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku20X() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku20X' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku20D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku20D() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku20D' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku20DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku20DKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku20DKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku20E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku20E() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku20E' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku20EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku20EKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku20EKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku20F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku20F() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku20F' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku20FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku21XMinashi() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21XMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21XMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku21XMinashi() As String
            Get
                Try 
                    Return NStr(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21XMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku21XMinashi' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21XMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku21X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku21X() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku21X' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku21DMinashi() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21DMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21DMinashiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
