Partial Public Class ShzVR030Fhyo5_3KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo5_3KaniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku21B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku21B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku21B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku21BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku21BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku21BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku21CMinashi() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21CMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21CMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku21CMinashi() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21CMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku21CMinashi' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21CMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku21C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku21C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku21C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku22A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku22A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku22A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku22AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku22AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku22AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku22B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku22B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku22B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku22BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku22BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku22BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku22C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku22C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku22C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku23A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku23A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku23A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku23AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku23AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku23AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku23B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku23B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku23B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku23BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku23BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku23BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku23C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku23C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku23C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku24A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku24A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku24A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku24AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku24AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku24AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku24B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku24B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku24B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku24BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku24BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku24BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku24C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku24C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku24C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku25A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku25A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku25A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku25AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
