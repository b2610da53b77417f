Partial Public Class Shz10PerFhyo2_1IppanData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Shz10PerFhyo2_1IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo2_1Kingaku23E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku23EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku23E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku23EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku23EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku23EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku23EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku23EKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku23EKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku23EKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku23EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku23F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku23FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku23FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku23F() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku23FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku23F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku23FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24X() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24XColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24DKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24DKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24DKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24EKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24EKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24EKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24F() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku24FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25X() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25XColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25F() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku25FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerFhyo2_1Ippan.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo2_1Ippan.LastUpdateUserIDColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'LastUpdateUserID' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerFhyo2_1Ippan.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'LastUpdateTime' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku1XNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1XColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku1XNull()
            Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1XColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku1DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku1DNull()
            Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku1DKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1DKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku1DKbnNull()
            Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1DKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku1ENull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1EColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku1ENull()
            Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1EColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku1EKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1EKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku1EKbnNull()
            Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1EKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku1FNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku1FNull()
            Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku2FNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku2FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku2FNull()
            Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku2FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku3FNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku3FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku3FNull()
            Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku3FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku4FNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku4FColumn.ColumnName)
        End Function
        
    End Class
    
End Class
