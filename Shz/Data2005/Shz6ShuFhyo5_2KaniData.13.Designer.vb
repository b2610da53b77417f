Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.DB
Imports Jalnorex.Ixvorio.Framework.Library.File
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz6ShuFhyo5_2KaniData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz6ShuFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow

        Public Property Fhyo5_2Kingaku28A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28A' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku28AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku28AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28AKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku28B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku28B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28B' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku28BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku28BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28BKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku28C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku28C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28C' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku28CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku28CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28CKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku28D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku28D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku28D' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku29A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29A' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku29AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29AKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku29B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29B' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku29BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29BKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku29C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29C' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku29CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29CKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku29D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29D' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku30A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku30A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30A' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku30AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku30AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30AKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku30B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku30B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30B' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku30BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku30BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30BKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku30C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku30C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30C' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku30CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku30CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30CKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_2Kingaku30D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30DColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
