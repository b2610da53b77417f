Option Strict Off
Option Explicit On

Partial Public Class ShzV272Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272Fhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo2_2Kingaku17C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku17C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku17D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku17D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku17D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku18A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku18A() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku18A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku18B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku18B() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku18B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku18C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku18C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku18C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku18D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku18D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku18D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku19A() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku19A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku19B() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku19B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku19C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku19C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku19D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku19D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku20A() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku20B() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku20C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku20D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku21A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku21A() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku21A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku21B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku21B() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku21B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku21C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku21C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku21C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku21D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku21D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku21D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22A() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22AKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22AKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22AKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22AKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
