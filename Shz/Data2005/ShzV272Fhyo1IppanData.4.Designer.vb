Option Strict Off
Option Explicit On

Partial Public Class ShzV272Fhyo1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272Fhyo1IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo1Kingaku2B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku2B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku2BKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku2BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku2BKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku2C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku2C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku2C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku2CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku2CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku2CKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku2D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku2D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku2D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku3A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku3A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku3A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku3AKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku3AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku3AKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku3B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku3B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku3BKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku3BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku3BKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku3C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku3C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku3CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku3CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku3CKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku3D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku3D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku3D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku4A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku4A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku4A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku4AKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku4AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku4AKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku4B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku4B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku4B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku4BKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku4BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku4BKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku4C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku4C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku4C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku4CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku4CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku4CKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku4D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku4D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku4D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku5A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku5AKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku5AKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5AKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
