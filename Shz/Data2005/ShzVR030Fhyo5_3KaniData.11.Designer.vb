Option Strict Off
Option Explicit On

Imports System


Partial Public Class ShzVR030Fhyo5_3KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo5_3KaniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku25AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku25AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku25AKbn' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku25B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku25B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku25B' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku25BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku25BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku25BKbn' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku25C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku25C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku25C' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku26A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku26A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku26A' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku26AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku26AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku26AKbn' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku26B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku26B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku26B' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku26BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku26BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku26BKbn' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku26C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku26C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku26C' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku26CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku27A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku27A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku27A' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku27AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku27AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku27AKbn' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku27B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku27B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku27B' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku27BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku27BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku27BKbn' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku27C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku27C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku27C' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku27CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku28A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku28A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku28A' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku28AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku28AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku28AKbn' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku28B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku28B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku28B' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku28BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku28BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku28BKbn' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku28C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku28C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku28C' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku28CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku29A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku29A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku29A' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
