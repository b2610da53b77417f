Option Strict Off
Option Explicit On

Partial Public Class ShzVR060KazeiNogyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiNogyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property NogyoKazei2JigyoF() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2JigyoFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei2JigyoF' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei2JigyoFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei3A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei3B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei3C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei3D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei3F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiMiseiC() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiMiseiC() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazeiMiseiC' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiCColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiMiseiD() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiMiseiD() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazeiMiseiD' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiMiseiF() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiMiseiF() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazeiMiseiF' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei4A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei4B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei4C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei4D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei4F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei5A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei5A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei5A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei6A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei6A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei6A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei7A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei7A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei7A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei8A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei8B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei8C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei8F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei8G' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
