Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo1_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo1_1IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo1_1Kingaku2DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku2DKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku2E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku2E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku2E' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku2EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku2EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku2EKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku2F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku2F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku2F' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku3X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku3X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku3X' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku3D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku3D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku3D' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku3DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku3DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku3DKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku3E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku3E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku3E' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku3EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku3EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku3EKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku3F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku3F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku3F' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku4X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku4X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku4X' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku4D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku4D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku4D' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku4DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku4DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku4DKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku4E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku4E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku4E' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku4EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku4EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku4EKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku4F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku4F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku4F' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku4FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku5X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku5X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku5X' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku5D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku5D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku5D' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku5DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku5DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku5DKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku5E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku5E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku5E' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku5EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5EKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
