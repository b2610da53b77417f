Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class ShzV272Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272Fhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo2_2Kingaku22B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22BKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22BKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22CKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku22D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku22D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku22D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23AKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23AKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23BKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23BKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23CKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku23D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku23D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku23D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzV272Fhyo2_2Ippan.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272Fhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'LastUpdateUserID' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_ShzV272Fhyo2_2Ippan.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku1AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku1AKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1AKbnNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku1AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku1BKbnColumn.ColumnName)
        End Function
        
    End Class
    
End Class
