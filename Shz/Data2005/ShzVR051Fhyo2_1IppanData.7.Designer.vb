Option Strict Off
Option Explicit On

Imports System

Partial Public Class ShzVR051Fhyo2_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_1IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo2_1Kingaku22D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku22DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku22D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku22DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku22E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku22EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku22EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku22E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku22EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku22E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku22EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku22F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku22FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku22FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku22F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku22FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku22F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku22FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku23X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku23X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku23X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku23D() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku23D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku23D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku23E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku23E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku23E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku23F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku23F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku23F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku23FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24X' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24D() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24D' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24E' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24F' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku24FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25X' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25D() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25D' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25E' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25F' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku25FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku26X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku26X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku26X' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku26D() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku26D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku26D' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku26DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku26DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku26DKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku26E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku26E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku26E' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku26EKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku26EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku26EKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku26F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26FColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
