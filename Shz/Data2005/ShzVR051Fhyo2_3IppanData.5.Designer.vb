Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR051Fhyo2_3IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_3IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku21A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku21A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku21A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku21B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku21B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku21B' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku21C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku21C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku21C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku22A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku22A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku22A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku22B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku22B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku22B' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku22C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku22CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku22C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku22CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku22C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku23A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku23A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku23A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku23B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku23B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku23B' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku23C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku23CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku23C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku23CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku23C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku24A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku24A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku24A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku24B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku24B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku24B' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku24C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku24CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku24C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku24CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku24C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku25A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku25AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku25AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku25A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku25A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku25AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku25B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku25B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku25B' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku25C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku25CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku25CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku25C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku25C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku25CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku26A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku26A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku26A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku26AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku26AKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku26AKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku26B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku26B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku26B' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku26BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku26BKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku26BKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku26C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku26C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku26C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku26CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
