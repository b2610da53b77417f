Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR051Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku20C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20C' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku20XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku20XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku20X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku20XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20X' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku20XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku21A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku21A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku21A' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku21B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku21B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku21B' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku21C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku21C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku21C' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku21X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku21X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku21X' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku21XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22A' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22B' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22C' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22X' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku22XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23A' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23B' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23C' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23X' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku23XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24A' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24B' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24C' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24X' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku24XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku25A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku25A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku25A' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku25B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku25B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku25B' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
