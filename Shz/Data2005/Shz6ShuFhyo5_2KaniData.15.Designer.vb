Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz6ShuFhyo5_2KaniData
    Inherits DataSet

    Partial Public Class T_Shz6ShuFhyo5_2KaniRow
        Inherits DataRow

        '４回目以降区分
        Public Property Fhyo5_2Kingaku33CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33CKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku33CKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33CKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku33D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku33D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku33D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33DColumn.ColumnName) = value
            End Set
        End Property

        '参考34(3)Aの表における金額
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku34A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34AColumn.ColumnName) = value
            End Set
        End Property

        '参考34(3)Aの表における金額
        Public Property Fhyo5_2Kingaku34A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku34A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34AColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku34AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34AKbnColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        Public Property Fhyo5_2Kingaku34AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34AKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku34AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34AKbnColumn.ColumnName) = value
            End Set
        End Property

        '参考34(3)Bの表における金額
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku34B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34BColumn.ColumnName) = value
            End Set
        End Property

        '参考34(3)Bの表における金額
        Public Property Fhyo5_2Kingaku34B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku34B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34BColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku34BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34BKbnColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        Public Property Fhyo5_2Kingaku34BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34BKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku34BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34BKbnColumn.ColumnName) = value
            End Set
        End Property

        '参考34(3)Cの表における金額
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku34C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34CColumn.ColumnName) = value
            End Set
        End Property

        '参考34(3)Cの表における金額
        Public Property Fhyo5_2Kingaku34C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku34C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34CColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku34CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34CKbnColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        Public Property Fhyo5_2Kingaku34CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34CKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku34CKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34CKbnColumn.ColumnName) = value
            End Set
        End Property

        '参考34(3)Dの表における金額
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku34D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34DColumn.ColumnName) = value
            End Set
        End Property

        '参考34(3)Dの表における金額
        Public Property Fhyo5_2Kingaku34D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku34D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34DColumn.ColumnName) = value
            End Set
        End Property

        '参考35(ｲ)Aの表における金額
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku35A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35AColumn.ColumnName) = value
            End Set
        End Property

        '参考35(ｲ)Aの表における金額
        Public Property Fhyo5_2Kingaku35A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku35A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35AColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku35AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35AKbnColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        Public Property Fhyo5_2Kingaku35AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35AKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku35AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35AKbnColumn.ColumnName) = value
            End Set
        End Property

        '参考35(ｲ)Bの表における金額
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku35B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35BColumn.ColumnName) = value
            End Set
        End Property

        '参考35(ｲ)Bの表における金額
        Public Property Fhyo5_2Kingaku35B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku35B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35BColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku35BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35BKbnColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        Public Property Fhyo5_2Kingaku35BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35BKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku35BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35BKbnColumn.ColumnName) = value
            End Set
        End Property

        '参考35(ｲ)Cの表における金額
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku35C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35CColumn.ColumnName) = value
            End Set
        End Property

        '参考35(ｲ)Cの表における金額
        Public Property Fhyo5_2Kingaku35C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku35C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35CColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku35CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35CKbnColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        Public Property Fhyo5_2Kingaku35CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35CKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku35CKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35CKbnColumn.ColumnName) = value
            End Set
        End Property

        '参考35(ｲ)Dの表における金額
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku35D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35DColumn.ColumnName) = value
            End Set
        End Property

        '参考35(ｲ)Dの表における金額
        Public Property Fhyo5_2Kingaku35D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku35D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35DColumn.ColumnName) = value
            End Set
        End Property

        '参考36(ｱ)Aの表における金額
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku36A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36AColumn.ColumnName) = value
            End Set
        End Property

        '参考36(ｱ)Aの表における金額
        Public Property Fhyo5_2Kingaku36A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku36A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36AColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku36AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36AKbnColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        Public Property Fhyo5_2Kingaku36AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36AKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku36AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36AKbnColumn.ColumnName) = value
            End Set
        End Property

        '参考36(ｱ)Bの表における金額
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku36B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36BColumn.ColumnName) = value
            End Set
        End Property

        '参考36(ｱ)Bの表における金額
        Public Property Fhyo5_2Kingaku36B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku36B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36BColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku36BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36BKbnColumn.ColumnName) = value
            End Set
        End Property

        '４回目以降区分
        Public Property Fhyo5_2Kingaku36BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36BKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku36BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36BKbnColumn.ColumnName) = value
            End Set
        End Property

        '参考36(ｱ)Cの表における金額
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku36C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36CColumn.ColumnName) = value
            End Set
        End Property
    End Class

End Class
