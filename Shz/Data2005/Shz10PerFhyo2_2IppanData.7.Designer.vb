Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class Shz10PerFhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Shz10PerFhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo2_2Kingaku24AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24CKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku24X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku24X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku24X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku24XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku25A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku25A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku25A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku25B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku25B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku25B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku25C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku25C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku25C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku25X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku25X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'Fhyo2_2Kingaku25X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku25XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerFhyo2_2Ippan.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'RowVersion' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'LastUpdateUserID' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_2Ippan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_Shz10PerFhyo2_2Ippan.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_2Ippan' にある列 'LastUpdateTime' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_2Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1ANull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1AKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1AKbnNull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1BNull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1BKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1BKbnNull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1CNull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1CKbnNull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1XNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1XColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1XNull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku1XColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku4XNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku4XColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku4XNull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku4XColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku7XNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku7XColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku7XNull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku7XColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageRateNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.KazeiUriageRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageRateNull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.KazeiUriageRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageRateKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.KazeiUriageRateKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageRateKbnNull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.KazeiUriageRateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku9ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku9ANull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku9AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku9AKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku9AKbnNull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku9AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku9BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku9BNull()
            Me(Me.tableT_Shz10PerFhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
