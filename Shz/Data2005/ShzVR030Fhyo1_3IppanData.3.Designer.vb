Option Strict Off
Option Explicit On

Partial Public Class ShzVR030Fhyo1_3IppanData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ShzVR030Fhyo1_3IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo1_3Kingaku3C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku3C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku4A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku4A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku4A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku4AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku4AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku4AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku4B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku4B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku4B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku4BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku4BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku4BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku4C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku4C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku4C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku5A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku5A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku5A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku5AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku5AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku5AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku5B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku5B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku5B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku5BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku5BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku5BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku5C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku5C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku5C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku5_1A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku5_1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku5_1A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku5_1B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku5_1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku5_1B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku5_1C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku5_1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku5_1C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku5_2B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku5_2B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku5_2B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_2BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku5_2C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku5_2C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku5_2C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku5_2CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku6A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku6A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku6A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku6B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku6B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku6BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku6B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku6C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku6C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku6CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku6C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku7A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku7A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku7A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku7B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku7BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
