Partial Public Class Shz10PerFhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku15A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku15A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku15A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku15B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku15B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku15B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku15C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku15C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku15C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku15X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku15X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku15X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku16A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku16A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku16B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku16B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku16C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku16C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku16X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku16X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku16XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku17A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku17A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku17A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku17B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku17B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku17B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku17C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku17C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku17C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku17X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku17X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku17X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku17XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku18A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku18A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku18A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku18B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku18B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku18B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku18C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku18C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku18C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku18X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku18X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku18X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku18XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku19A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku19A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku19B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku19B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku19C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku19C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku19X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku19X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku19XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
