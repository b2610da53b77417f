Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo4_1KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo4_1KaniRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''１２－Ｆ
        '''</summary>
        Public Property Fhyo4_1Kingaku12F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku12F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku13X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku13XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''１３－Ｘ
        '''</summary>
        Public Property Fhyo4_1Kingaku13X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku13XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku13X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku13E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku13EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku13EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''１３－Ｅ
        '''</summary>
        Public Property Fhyo4_1Kingaku13E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku13EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku13E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku13EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku13F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku13FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku13FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''１３－Ｆ
        '''</summary>
        Public Property Fhyo4_1Kingaku13F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku13FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku13F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku13FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku14X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku14XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''１４－Ｘ
        '''</summary>
        Public Property Fhyo4_1Kingaku14X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku14XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku14X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku14E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku14EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku14EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''１４－Ｅ
        '''</summary>
        Public Property Fhyo4_1Kingaku14E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku14EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku14E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku14EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku14F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku14FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku14FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''１４－Ｆ
        '''</summary>
        Public Property Fhyo4_1Kingaku14F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku14FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku14F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku14FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku15X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku15XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''１５－Ｘ
        '''</summary>
        Public Property Fhyo4_1Kingaku15X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku15XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku15X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku15E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku15EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku15EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''１５－Ｅ
        '''</summary>
        Public Property Fhyo4_1Kingaku15E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku15EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku15E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku15EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku15F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku15FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku15FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''１５－Ｆ
        '''</summary>
        Public Property Fhyo4_1Kingaku15F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku15FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku15F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku15FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku16F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku16FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku16FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''１６－Ｆ
        '''</summary>
        Public Property Fhyo4_1Kingaku16F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku16FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku16F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku16FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''ROWVERSION
        '''</summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerFhyo4_1Kani.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''最終更新者ID
        '''</summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo4_1Kani.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'LastUpdateUserID' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''最終更新日時
        '''</summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerFhyo4_1Kani.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'LastUpdateTime' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_1Kingaku1XNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1XColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_1Kingaku1XNull()
            Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1XColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_1Kingaku1DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_1Kingaku1DNull()
            Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_1Kingaku1DKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1DKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_1Kingaku1DKbnNull()
            Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1DKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_1Kingaku1ENull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1EColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_1Kingaku1ENull()
            Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1EColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_1Kingaku1EKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1EKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_1Kingaku1EKbnNull()
            Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1EKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_1Kingaku1FNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_1Kingaku1FNull()
            Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_1Kingaku1_1XNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1_1XColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_1Kingaku1_1XNull()
            Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1_1XColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_1Kingaku1_1DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1_1DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_1Kingaku1_1DNull()
            Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1_1DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_1Kingaku1_1DKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1_1DKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_1Kingaku1_1DKbnNull()
            Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1_1DKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_1Kingaku1_1ENull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1_1EColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_1Kingaku1_1ENull()
            Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1_1EColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_1Kingaku1_1EKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1_1EKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_1Kingaku1_1EKbnNull()
            Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1_1EKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_1Kingaku1_1FNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1_1FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_1Kingaku1_1FNull()
            Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku1_1FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_1Kingaku2XNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku2XColumn.ColumnName)
        End Function
        
    End Class
    
End Class
