Partial Public Class ShzVR060KazeiJigyoData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ShzVR060KazeiJigyoRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (31)/Ｂ (税率のみの異なる取引への経過措置の適用に係る経過措置に伴う税額を含む) 列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei31B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei31B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (31)/Ｃ 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (31)/Ｃ 列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei31C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei31C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (31)/Ｄ 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (31)/Ｄ 列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei31D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei31D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (31)/Ｅ 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (31)/Ｅ  列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei31E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei31E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (31)/Ｆ  列 にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (31)/Ｆ 列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei31F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei31F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (31)/Ｇ 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (31)/Ｇ 列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei31G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei31G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei31GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ａ 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ａ  列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei32A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei32A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ｂ 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ｂ 列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei32B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei32B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ｃ  列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ｃ  列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei32C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei32C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ｄ 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ｄ 列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei32D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei32D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ｅ  列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ｅ  列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei32E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei32E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ｆ  列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ｆ  列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei32F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei32F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ｇ  列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (32)/Ｇ 列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei32G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei32G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei32GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (33)/Ａ 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei33A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei33AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (33)/Ａ 列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei33A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei33AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei33A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (34)/Ａ 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei34A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (34)/Ａ  列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei34A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei34A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (34)/Ｃ 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei34C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (34)/Ｃ  列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei34C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei34C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (34)/Ｄ 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei34D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (34)/Ｄ 列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei34D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei34D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (34)/Ｅ 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei34E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (34)/Ｅ  列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei34E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei34E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (34)/Ｆ  列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei34F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (34)/Ｆ  列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei34F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei34F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (34)/Ｇ 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei34G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所別課税売上高及び消費税額の計算書 1.課税標準額 (34)/Ｇ 列 ColumnName にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property JigyoKazei34G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei34G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei34GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''RowVersion 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''RowVersion 列 にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR060KazeiJigyo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''LastUpdateUserID 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''LastUpdateUserID  列 にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR060KazeiJigyo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''LastUpdateTime 列  にある値が DBNull であるとき取得します。 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''LastUpdateTime 列 にある値が DBNull であるとき取得されます。 
        '''</summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_ShzVR060KazeiJigyo.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
