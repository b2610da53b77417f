Option Strict Off
Option Explicit On

Partial Public Class Shz10PerKazeiNogyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiNogyoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2JigyoD() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoD() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei2JigyoD' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2JigyoE() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoEColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoEColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoE() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoEColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei2JigyoE' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoEColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2JigyoF() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoF() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei2JigyoF' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei3A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei3B' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei3C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei3D' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei3E' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei3F' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei3FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiMiseiC() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiMiseiC() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazeiMiseiC' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiCColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiMiseiD() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiMiseiD() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazeiMiseiD' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiMiseiE() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiEColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiEColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiMiseiE() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiEColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazeiMiseiE' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiEColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiMiseiF() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiMiseiF() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazeiMiseiF' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiMiseiFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei4A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei4B' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei4C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei4D' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei4E' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei4F' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei4FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei5A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei5A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei5A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei6A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei6A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei6A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei7A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei7A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei7A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
