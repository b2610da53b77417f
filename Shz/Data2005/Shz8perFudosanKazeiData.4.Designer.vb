Option Strict Off
Option Explicit On

Partial Public Class Shz8perFudosanKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perFudosanKazeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property FudosanKazei12A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei12A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12B() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12BColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei12B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei12B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12C() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12CColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei12C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei12C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12D() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12DColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei12D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei12D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12E() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12EColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei12E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei12E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13AColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei13A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei13A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13B() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13BColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei13B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei13B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13C() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13CColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei13C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei13C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13D() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13DColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei13D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei13D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13E() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13EColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei13E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei13E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14AColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei14A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei14A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14B() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14BColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei14B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei14B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14C() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14CColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei14C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei14C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14D() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14DColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei14D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei14D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14E() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14EColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei14E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei14E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei15A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei15AColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei15A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei15AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei15A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei15AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz8perFudosanKazei.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perFudosanKazei.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'LastUpdateUserID' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz8perFudosanKazei.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazeiZeiTekiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazeiZeiTekiyoKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazeiZeiTekiyoKbnNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazeiZeiTekiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei1ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei1AColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei1ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei1BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei1BColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei1BNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei1CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei1CColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei1CNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei1DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei1DColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei1DNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei1ENull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei1EColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei1ENull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1EColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei2ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei2AColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei2ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei2BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei2BColumn.ColumnName)
        End Function

    End Class

End Class
