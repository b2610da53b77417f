Option Strict Off
Option Explicit On

Partial Public Class ShzVR060KazeiNogyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiNogyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property NogyoKazei31A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei31A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei31B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei31B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei31C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei31C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei31D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei31D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei31E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei31E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei31F() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei31F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei31G() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31GColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei31G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei32A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei32AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei32A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei32AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei32A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei33A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei33AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei33A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei33AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei33A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei34A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei34AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei34AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei34A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei34AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei34A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei34AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei35A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei35AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei35AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei35A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei35AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei35A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei35AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei36A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei36AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei36AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei36A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei36AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei36A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei36AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR060KazeiNogyo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR060KazeiNogyo.LastUpdateUserIDColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR060KazeiNogyo.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei1ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei1AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNogyoKazei1ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei1BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNogyoKazei1BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei1CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei1CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNogyoKazei1CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei1DNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei1DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNogyoKazei1DNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei1DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei1FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei1FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNogyoKazei1FNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei1FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei2KajiANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2KajiAColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNogyoKazei2KajiANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2KajiAColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei2KajiCNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2KajiCColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNogyoKazei2KajiCNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2KajiCColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei2KajiDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2KajiDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNogyoKazei2KajiDNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2KajiDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei2KajiFNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2KajiFColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNogyoKazei2KajiFNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2KajiFColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei2JigyoANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2JigyoAColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNogyoKazei2JigyoANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2JigyoAColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei2JigyoBNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2JigyoBColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNogyoKazei2JigyoBNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2JigyoBColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei2JigyoCNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2JigyoCColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNogyoKazei2JigyoCNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2JigyoCColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei2JigyoDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2JigyoDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNogyoKazei2JigyoDNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2JigyoDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNogyoKazei2JigyoFNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2JigyoFColumn.ColumnName)
        End Function
        
    End Class
    
End Class
