Partial Public Class Shz10PerKazeiJigyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiJigyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property JigyoKazei31E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei31EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei31E' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei31EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei31FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei31FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei31F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei31FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei31F' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei31FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei32A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei32A' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei32B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei32B' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei32C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei32C' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei32D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei32D' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei32E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei32E' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei32F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei32F' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei33A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei33AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei33A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei33AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei33A' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei34A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei34A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei34A' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei34C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei34C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei34C' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei34D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei34D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei34D' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei34E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei34E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei34E' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei34F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei34F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei34F' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei34FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerKazeiJigyo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'RowVersion' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiJigyo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'LastUpdateUserID' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_Shz10PerKazeiJigyo.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'LastUpdateTime' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKazei1ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKazei1ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKazei1BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKazei1BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKazei1CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKazei1CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKazei1DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKazei1DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKazei1ENull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1EColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKazei1ENull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1EColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKazei1FNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKazei1FNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKazei2ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei2AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKazei2ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei2AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKazei3ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKazei3ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKazei3BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKazei3BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKazei3CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKazei3CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKazei3DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3DColumn.ColumnName)
        End Function
        
    End Class
    
End Class
