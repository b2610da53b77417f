Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerFhyo1_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo1_2IppanRow
        Inherits Global.System.Data.DataRow
        

        '''<summary>
        '''このRowの Fhyo1_2Kingaku4Cの値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku4C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku4C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku4CKbn の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku4CKbn() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku4CKbn の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku4CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku4CKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku4X の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku4X() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku4X の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku4X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku4X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5A の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku5A() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5A の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku5A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5AKbn の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku5AKbn() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5AKbn の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku5AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku5AKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5B の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku5B() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5B の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku5B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku5B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5BKbn の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku5BKbn() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5BKbn の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku5BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku5BKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5C の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku5C() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5C の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku5C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku5C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5CKbn の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku5CKbn() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5CKbn の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku5CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku5CKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5X の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku5X() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5X の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku5X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku5X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5_1A の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku5_1A() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5_1A の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku5_1A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku5_1A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5_1B の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku5_1B() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5_1B の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku5_1B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku5_1B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5_1C の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku5_1C() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5_1C の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku5_1C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku5_1C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5_1X の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku5_1X() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5_1X の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku5_1X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku5_1X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_1XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5_2C の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku5_2C() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_2CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5_2C の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku5_2C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku5_2C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_2CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5_2X の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku5_2X() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_2XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_2XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku5_2X の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku5_2X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_2XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku5_2X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku5_2XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku6A の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku6A() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku6A の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku6A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku6A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku6B の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku6B() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku6B の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku6B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku6B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku6C の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku6C() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku6C の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku6C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku6C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku6X の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku6X() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku6X の値を取得または設定します。
        '''</summary>
        Public Property Fhyo1_2Kingaku6X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku6X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku6XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このRowの Fhyo1_2Kingaku7A の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku7A() As Global.System.Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
