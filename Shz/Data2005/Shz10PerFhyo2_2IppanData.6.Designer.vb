Partial Public Class Shz10PerFhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo2_2Kingaku20A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku20B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku20C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku20X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku21A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku21A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku21A' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku21B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku21B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku21B' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku21C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku21C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku21C' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku21X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku21X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku21X' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku21XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22A' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22B' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22C' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22X' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku22XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23A' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23AKbn' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23B' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23BKbn' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23C' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23CKbn' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23X' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku23XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24A' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24AKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
