Option Strict Off
Option Explicit On

Partial Public Class ShzVR030Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku25B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku25B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku25B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku25BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku25BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku25BKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku25C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku25C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku25C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku25CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku25CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku25CKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku25X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku25X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku25X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku26A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku26A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku26A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku26B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku26B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku26B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku26C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku26C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku26C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku26X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku26X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku26X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku26XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'RowVersion' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'LastUpdateUserID' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'LastUpdateTime' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1CKbnNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku1XNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1XColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku1XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1XColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku4XNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku4XColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku4XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku4XColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku7XNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku7XColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku7XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku7XColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageRateNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.KazeiUriageRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageRateNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.KazeiUriageRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku9ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku9ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku9BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku9BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku9CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku9CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku9CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku9CKbnNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku9XNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9XColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku9XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9XColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku10ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku10ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_2Kingaku10AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10AKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo2_2Kingaku10AKbnNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
