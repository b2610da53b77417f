Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo2_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo2_1IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku13F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku13F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku13F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku14X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku14X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku14X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku14D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku14D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku14D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku14E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku14E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku14E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku14F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku14F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku14F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku14FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku15X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku15X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku15X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku15D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku15D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku15D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku15E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku15E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku15E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku15F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku15F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku15F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku15FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku16X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku16X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku16X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku16D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku16D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku16D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku16E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku16E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku16E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku16F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku16F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku16F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku16FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku17X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku17X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku17X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku17D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku17D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku17D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku17E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku17E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku17E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku17F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku17F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku17F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku17FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku18X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku18X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku18X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku18D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku18D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku18D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku18E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku18E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku18E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku18F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku18FColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
