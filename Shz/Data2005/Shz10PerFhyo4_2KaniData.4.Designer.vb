Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo4_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo4_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo4_2Kingaku12B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku12B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku12BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku12BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku12BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku12C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku12C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku12C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku12CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku12CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku12CKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku12X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku12X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku12X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku13B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku13B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku13BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku13B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku13C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku13C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku13C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku13X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku13XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku13X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku13XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku13X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku14B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku14B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku14BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku14B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku14C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku14C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku14C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku14X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku14XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku14X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku14XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku14X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku15B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku15BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku15B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku15BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku15B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku15C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku15CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku15C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku15CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku15C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku15X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku15XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku15X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku15XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku15X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerFhyo4_2Kani.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo4_2Kani.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'LastUpdateUserID' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_Shz10PerFhyo4_2Kani.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'LastUpdateTime' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_2Kingaku1ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_2Kingaku1ANull()
            Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_2Kingaku1AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1AKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_2Kingaku1AKbnNull()
            Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_2Kingaku1BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_2Kingaku1BNull()
            Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_2Kingaku1BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1BKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_2Kingaku1BKbnNull()
            Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_2Kingaku1CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_2Kingaku1CNull()
            Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_2Kingaku1CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1CKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_2Kingaku1CKbnNull()
            Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_2Kingaku1XNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1XColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_2Kingaku1XNull()
            Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1XColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_2Kingaku1_1ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1AColumn.ColumnName)
        End Function
        
    End Class
    
End Class
