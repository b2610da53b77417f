Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR030Fhyo2_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo2_1IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku18F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku18FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku18FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku18F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku18FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku18F' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku18FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku19X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku19X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku19X' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku19D() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku19D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku19D' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku19E() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku19E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku19E' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku19F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku19F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku19F' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku19FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku20X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku20X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku20X' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku20D() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku20D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku20D' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku20E() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku20E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku20E' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku20F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku20F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku20F' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku20FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku21X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku21X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku21X' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku21D() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku21D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku21D' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku21E() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku21E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku21E' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku21F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku21F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku21F' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku21FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku22X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku22X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku22X' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku22D() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku22D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku22D' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku22E() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku22E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku22E' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku22F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku22F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku22F' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku22FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku23X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku23X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku23X' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku23D() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku23D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku23D' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku23E() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku23E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku23E' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23EColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
