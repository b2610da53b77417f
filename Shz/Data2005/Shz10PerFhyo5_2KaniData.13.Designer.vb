Partial Public Class Shz10PerFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5_2Kingaku27A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku27AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku27B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku27BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27BKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku27C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku27CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27CKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku27X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku28A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku28A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku28AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku28AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku28B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku28B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku28BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku28BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28BKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku28C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku28C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku28CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku28CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28CKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku28X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku28X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku29A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku29A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku29AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku29AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku29B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku29B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku29BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku29BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29BKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku29C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku29C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku29CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku29CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29CKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku29X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29XColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
