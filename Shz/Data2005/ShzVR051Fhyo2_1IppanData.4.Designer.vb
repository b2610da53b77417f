Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR051Fhyo2_1IppanData
    Inherits Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_1IppanRow
        Inherits Data.DataRow
        
        Public Property Fhyo2_1Kingaku9X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9XColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9XColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku9D() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku9D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9D' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku9DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku9DKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9DKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9DKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku9E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku9E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9EColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9E' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku9EKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku9EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9EKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9EKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku9F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku9F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9FColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9F' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10XColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku10X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10XColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10D() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku10D' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10DKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10DKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku10DKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10EColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku10E' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10EColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10EKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10EKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku10EKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10FColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku10F' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku11X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku11X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11XColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku11X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku11D() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku11D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku11D' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11DColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku11DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku11DKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11DKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku11DKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku11E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku11E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11EColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku11E' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11EColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku11EKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku11EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11EKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku11EKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku11F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku11F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11FColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku11F' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku11FColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku12X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku12X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12XColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku12X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku12D() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku12D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku12D' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku12DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku12DKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
