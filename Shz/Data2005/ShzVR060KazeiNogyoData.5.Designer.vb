Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR060KazeiNogyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiNogyoRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''農協_課税9A - 農_課税_9A を取得または設定します。
        '''</summary>
        Public Property NogyoKazei9A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei9A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税9B - 農_課税_9B を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税9B - 農_課税_9B を取得または設定します。
        '''</summary>
        Public Property NogyoKazei9B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei9B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税9C - 農_課税_9Ｃ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税9C - 農_課税_9Ｃ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei9C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei9C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税9D - 農_課税_9Ｄ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税9D - 農_課税_9Ｄ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei9D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei9D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税9E - 農_課税_9Ｅ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税9E - 農_課税_9Ｅ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei9E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei9E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税9F - 農_課税_9Ｆ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税9F - 農_課税_9Ｆ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei9F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei9F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税9G - 農_課税_9Ｇ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税9G - 農_課税_9Ｇ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei9G() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei9G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税10A - 農_課税_10Ａ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税10A - 農_課税_10Ａ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei10A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei10A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税10B - 農_課税_10Ｂ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税10B - 農_課税_10Ｂ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei10B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei10B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税10C - 農_課税_10Ｃ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税10C - 農_課税_10Ｃ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei10C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei10C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税10F - 農_課税_10Ｆ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税10F - 農_課税_10Ｆ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei10F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei10F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税10G - 農_課税_10Ｇ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税10G - 農_課税_10Ｇ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei10G() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei10G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11A - 農_課税_11Ａ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11A - 農_課税_11Ａ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei11A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei11A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11B - 農_課税_11Ｂ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11B - 農_課税_11Ｂ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei11B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei11B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11C - 農_課税_11Ｃ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11C - 農_課税_11Ｃ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei11C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei11C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11D - 農_課税_11Ｄ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11D - 農_課税_11Ｄ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei11D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei11D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11E - 農_課税_11Ｅ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11E - 農_課税_11Ｅ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei11E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei11E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11F - 農_課税_11Ｆ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11F - 農_課税_11Ｆ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei11F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei11F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11G - 農_課税_11Ｇ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税11G - 農_課税_11Ｇ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei11G() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei11G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税12A - 農_課税_12Ａ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税12A - 農_課税_12Ａ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei12A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei12A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税12B - 農_課税_12Ｂ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税12B - 農_課税_12Ｂ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei12B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei12B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税12C - 農_課税_12Ｃ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税12C - 農_課税_12Ｃ を取得または設定します。
        '''</summary>
        Public Property NogyoKazei12C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei12C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''農協_課税12D - 農_課税_12Ｄ を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
