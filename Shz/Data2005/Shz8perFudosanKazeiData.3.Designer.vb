Option Strict Off
Option Explicit On

Partial Public Class Shz8perFudosanKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perFudosanKazeiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5E() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei5E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei5E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei6A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei6A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei6A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei6B() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei6BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei6B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei6BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei6B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei6BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei7A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei7A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7C() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei7C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei7C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7D() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei7D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei7D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7E() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei7E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei7E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei8A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei8A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei8AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei8A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei8B() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei8B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei8BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei8B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei9A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei9A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei9AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei9A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei9B() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei9B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei9B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei10A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei10A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei10A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei10B() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei10B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei10B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei10C() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei10C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei10C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei10D() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei10D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei10D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei10E() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei10E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei10E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei11A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei11A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei11A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei11B() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei11B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei11B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei11C() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei11C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei11C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei11D() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei11D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei11D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei11E() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazei11E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei11E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazeiName12() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazeiName12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazeiName12Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of the DataRow class.
        '''</summary>
        Public Property FudosanKazeiName12() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazeiName12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazeiName12' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazeiName12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
