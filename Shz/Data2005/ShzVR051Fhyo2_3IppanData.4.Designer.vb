Option Strict Off
Option Explicit On

Partial Public Class ShzVR051Fhyo2_3IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_3IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku14BKbn As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku14BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku14BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku14BKbn As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku14BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku14BKbn' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku14BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku14C As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku14C As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku14C' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku15A As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku15AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku15A As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku15AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku15A' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku15AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku15B As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku15BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku15B As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku15BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku15B' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku15C As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku15CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku15C As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku15CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku15C' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku16A As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku16AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku16A As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku16AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku16A' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku16B As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku16BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku16BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku16B As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku16BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku16B' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku16BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku16C As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku16CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku16CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku16C As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku16CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku16C' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku16CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku17A As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku17AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku17AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku17A As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku17AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku17A' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku17AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku17B As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku17BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku17BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku17B As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku17BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku17B' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku17BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku17C As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku17CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku17CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku17C As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku17CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku17C' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku17CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku18A As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku18AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku18AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku18A As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku18AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku18A' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku18AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku18B As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku18BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku18BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku18B As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku18BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku18B' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku18BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku18C As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku18CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku18CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku18C As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku18CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku18C' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku18CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku19A As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku19AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku19A As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku19AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku19A' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku19AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku19B As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku19BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku19B As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku19B' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku19BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku19C As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku19CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku19CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku19C As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku19CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku19C' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku19CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku20A As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku20AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku20A As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku20A' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku20AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku20B As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku20B As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku20B' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku20C As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku20CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku20C As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku20CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku20C' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
