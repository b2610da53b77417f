Partial Public Class Shz8perNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perNogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2JigyoE() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoEColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoEColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoE() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoEColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei2JigyoE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoEColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei3A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei3D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei3E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiMiseiC() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiMiseiC() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazeiMiseiC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiCColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiMiseiD() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiMiseiD() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazeiMiseiD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiMiseiE() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiEColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiEColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiMiseiE() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiEColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazeiMiseiE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiEColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei4A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei4B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei4C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei4D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei4E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei5A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei5A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei6A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei6A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei6A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei7A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei7A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei7A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei8A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei8B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei8C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei8D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei8E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
