Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR051Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_ShzVR051Fhyo2_2IppanRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku25C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku25C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku25C' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku25X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25XColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25XColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku25X() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku25X' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku25XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku26A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku26A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku26A' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku26AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku26AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku26AKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26AKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku26B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku26B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku26B' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku26BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku26BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku26BKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26BKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku26C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku26C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku26C' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku26CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26CKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku26CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku26CKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26CKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku26X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26XColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26XColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku26X() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku26X' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku26XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku27A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku27A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku27A' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku27AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku27AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku27AKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27AKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku27B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku27B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku27B' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku27BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku27BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku27BKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27BKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku27C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku27C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku27C' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku27CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27CKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku27CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku27CKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27CKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku27X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27XColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27XColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku27X() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku27X' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku27XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku28A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku28A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku28A' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku28B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku28B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku28B' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku28C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku28C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku28C' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_2Kingaku28X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28XColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28XColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku28X() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku28X' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku28XColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
