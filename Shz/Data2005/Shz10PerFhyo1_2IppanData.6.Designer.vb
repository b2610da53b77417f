Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerFhyo1_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo1_2IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo1_2Kingaku12CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku12CKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku12X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku12X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku12X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku13B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku13B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku13B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku13C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku13C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku13C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku13X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku13X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku13X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku14B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku14B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku14BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku14B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku14C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku14C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku14C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku14X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku14XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku14X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku14XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku14X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku15B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku15BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku15B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku15BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku15B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku15C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku15CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku15C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku15CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku15C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku15X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku15XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku15X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku15XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku15X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerFhyo1_2Ippan.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'RowVersion' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo1_2Ippan.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'LastUpdateUserID' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerFhyo1_2Ippan.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'LastUpdateTime' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_2Kingaku1ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_2Kingaku1ANull()
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_2Kingaku1AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1AKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_2Kingaku1AKbnNull()
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_2Kingaku1BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_2Kingaku1BNull()
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_2Kingaku1BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1BKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_2Kingaku1BKbnNull()
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_2Kingaku1CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_2Kingaku1CNull()
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_2Kingaku1CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1CKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_2Kingaku1CKbnNull()
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_2Kingaku1XNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1XColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_2Kingaku1XNull()
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1XColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_2Kingaku1_1ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_1AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_2Kingaku1_1ANull()
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_2Kingaku1_1AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_1AKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_2Kingaku1_1AKbnNull()
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_1AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_2Kingaku1_1BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_1BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_2Kingaku1_1BNull()
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_2Kingaku1_1BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_1BKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_2Kingaku1_1BKbnNull()
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_1BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_2Kingaku1_1CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_1CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_2Kingaku1_1CNull()
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
