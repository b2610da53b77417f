Option Strict Off
Option Explicit On

Imports System
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR060KazeiFudosanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiFudosanRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzVR060KazeiFudosan As T_ShzVR060KazeiFudosanDataTable
        
        '''<summary>
        '''非一時資産課税: 1(建物)
        '''</summary>
        Public Property FudosanKazei1F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei1F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 2A((1+1F)*0.00525)
        '''</summary>
        Public Property FudosanKazei2A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei2A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 2B
        '''</summary>
        Public Property FudosanKazei2B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei2B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 2C
        '''</summary>
        Public Property FudosanKazei2C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei2C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 2F(Sum(2A:2E))
        '''</summary>
        Public Property FudosanKazei2F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei2F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazeiName3() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazeiName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazeiName3Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 3
        '''</summary>
        Public Property FudosanKazeiName3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazeiName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazeiName3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazeiName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 3A
        '''</summary>
        Public Property FudosanKazei3A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei3A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 3B
        '''</summary>
        Public Property FudosanKazei3B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 3C
        '''</summary>
        Public Property FudosanKazei3C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 3D
        '''</summary>
        Public Property FudosanKazei3D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei3D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 3F(Round((3A*3B/3C)*3D,-3))
        '''</summary>
        Public Property FudosanKazei3F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei3F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 4A
        '''</summary>
        Public Property FudosanKazei4A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei4A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 4B
        '''</summary>
        Public Property FudosanKazei4B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei4B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 4C
        '''</summary>
        Public Property FudosanKazei4C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei4C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 4D
        '''</summary>
        Public Property FudosanKazei4D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei4D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 4F(Round((4A*4B/4C)*4D/12*登記月数,-3))
        '''</summary>
        Public Property FudosanKazei4F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei4F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 5A
        '''</summary>
        Public Property FudosanKazei5A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 5B
        '''</summary>
        Public Property FudosanKazei5B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei5B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 5C
        '''</summary>
        Public Property FudosanKazei5C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei5C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 5F
        '''</summary>
        Public Property FudosanKazei5F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei5F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 5G(Round((5A*5B)*5C-5D-5F,-2))
        '''</summary>
        Public Property FudosanKazei5G() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei5G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei6A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''非一時資産課税: 6A
        '''</summary>
        Public Property FudosanKazei6A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei6A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei6B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei6BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
