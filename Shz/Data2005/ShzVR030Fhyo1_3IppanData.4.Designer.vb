Partial Public Class ShzVR030Fhyo1_3IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo1_3IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo1_3Kingaku7B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku7BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku7B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku7C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku7C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku7CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku7C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku8C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku8C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku8CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku8C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku9C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku9C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku9C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku10C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku10C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku10C' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku10CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku10CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku10CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku10CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku10CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku10CKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku10CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku11C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku11C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku11C' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku11CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku11CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku11CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku11CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku11CKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku12C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku12C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku12C' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku13C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku13C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku13C' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'RowVersion' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'LastUpdateUserID' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'LastUpdateTime' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku1ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_3Kingaku1ANull()
            Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku1AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1AKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_3Kingaku1AKbnNull()
            Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_3Kingaku1BNull()
            Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku1BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1BKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_3Kingaku1BKbnNull()
            Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku1CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_3Kingaku1CNull()
            Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku1_1ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_3Kingaku1_1ANull()
            Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku1_1AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1AKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_3Kingaku1_1AKbnNull()
            Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku1_1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_3Kingaku1_1BNull()
            Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku1_1BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1BKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_3Kingaku1_1BKbnNull()
            Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku1_1CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_3Kingaku1_1CNull()
            Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku1_2BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_3Kingaku1_2BNull()
            Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku1_2BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2BKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_3Kingaku1_2BKbnNull()
            Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku1_2CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo1_3Kingaku1_2CNull()
            Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo1_3Kingaku2ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2AColumn.ColumnName)
        End Function
        
    End Class
    
End Class
