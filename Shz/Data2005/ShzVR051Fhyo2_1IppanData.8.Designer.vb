Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR051Fhyo2_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_1IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo2_1Kingaku26F() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku26F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku26FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku27X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku27X() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27XColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku27X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku27D() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku27D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku27D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku27DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku27DKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27DKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku27DKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku27E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku27E() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku27E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku27EKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku27EKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27EKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku27EKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku27F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku27F() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku27F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku27FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku28X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku28X() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28XColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku28X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku28D() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku28D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku28D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku28E() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku28E() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku28E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku28F() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku28F() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku28F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku28FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1MenzeiUriage() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1MenzeiUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1MenzeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1MenzeiUriage() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1MenzeiUriageColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'Fhyo2_1MenzeiUriage' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1MenzeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.LastUpdateUserIDColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'LastUpdateUserID' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_1Ippan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR051Fhyo2_1Ippan.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_1Ippan' にある列 'LastUpdateTime' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_1Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku1XNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku1XColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku1XNull()
            Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku1XColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku1DNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku1DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku1DNull()
            Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku1DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku1DKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku1DKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku1DKbnNull()
            Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku1DKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku1ENull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku1EColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku1ENull()
            Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku1EColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku1EKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku1EKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku1EKbnNull()
            Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku1EKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku1FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku1FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku1FNull()
            Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku1FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku2FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku2FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku2FNull()
            Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku2FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku3FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku3FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku3FNull()
            Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku3FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku4FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku4FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku4FNull()
            Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku4FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku5FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku5FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_1Kingaku5FNull()
            Me(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku5FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku6FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo2_1Ippan.Fhyo2_1Kingaku6FColumn.ColumnName)
        End Function
        
    End Class
    
End Class
