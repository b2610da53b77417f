Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz8perNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perNogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei19A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei19AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei19A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei19AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei19B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei19BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei19B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei19B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei19BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei20A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei20A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei20A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei20B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei20B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei20B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei21A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei21A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei21A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei21B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei21B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei21B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei21C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei21C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei21C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei21D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei21D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei21D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei21E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei21E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei21E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei22A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei22A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei22A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei22B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei22B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei22B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei22C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei22C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei22C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei22D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei22D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei22D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei22E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei22E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei22E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei23A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei23A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei23A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei23B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei23BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei23B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei23B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei23BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei24A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei24A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei24A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei24B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei24B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei24B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei24C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei24C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei24C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei24D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei24D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei24D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei24E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei24E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei24E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei25A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei25AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei25AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei25A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei25A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei25AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei25B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei25BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NULL を許可していない行のエラー時に返される既定値
        '''</summary>
        Public Property NogyoKazei25B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei25B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei25BColumn.ColumnName) = value
            End Set
        End Property
    End Class
    
End Class
