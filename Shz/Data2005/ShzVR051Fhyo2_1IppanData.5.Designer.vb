Option Strict Off
Option Explicit On

Partial Public Class ShzVR051Fhyo2_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_1IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo2_1Kingaku12DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku12DKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku12E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku12E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku12E' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku12EKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku12EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku12EKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku12F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku12F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku12F' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku13X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku13XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku13X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku13XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku13X' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku13E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku13EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku13EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku13E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku13EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku13E' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku13EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku13F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku13FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku13FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku13F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku13FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku13F' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku13FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku14X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku14X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku14X' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku14E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku14E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku14E' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku14EKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku14EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku14EKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku14F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku14F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku14F' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku14FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku15X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku15X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku15X' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku15D() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku15D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku15D' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku15E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku15E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku15E' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku15F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku15F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku15F' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku15FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku16X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku16X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku16X' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku16D() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku16D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku16D' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku16E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku16E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku16E' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku16F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku16F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku16F' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku16FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku17X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku17XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku17XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku17X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku17XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku17X' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku17XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku17D() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku17DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku17DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
