Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz8perNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perNogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei13E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei13E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei13E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei14A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei14A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei14A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei14C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei14C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei14C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei14D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei14D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei14D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei14E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei14E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei14E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei15A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei15A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei15A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei15C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei15C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei15C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei15D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei15D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei15D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei15E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei15E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei15E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei16A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei16A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei16A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei16C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei16C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei16C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei16D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei16D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei16D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei16E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei16E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei16E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei17A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei17A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei17A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei17B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei17B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei17B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei17C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei17C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei17C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei17D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei17D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei17D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei17E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei17E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei17E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei18A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei18A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei18A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei18C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei18C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei18C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei18D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei18D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei18D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei18E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei18E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei18E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei19A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei19AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
