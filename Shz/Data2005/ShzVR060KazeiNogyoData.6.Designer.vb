Option Strict Off
Option Explicit On

Partial Public Class ShzVR060KazeiNogyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiNogyoRow
        Inherits Global.System.Data.DataRow
        
        '上記以外の農業所得の状況
        '12表･ｱ面.農業所得･12ｱ 
        '⑥獣産その他農業の種類･金額 
        Public Property NogyoKazei12D() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei12D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12EColumn.ColumnName) = value
            End Set
        End Property
        
        '上記以外の農業所得の状況
        '12表･ｱ面.農業所得･12ｲ 
        '①総額 
        Public Property NogyoKazei12E() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei12E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12FColumn.ColumnName) = value
            End Set
        End Property
        
        '上記以外の農業所得の状況
        '12表･ｱ面.農業所得･12ｳ 
        '②必要経費 
        Public Property NogyoKazei12F() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei12F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12GColumn.ColumnName) = value
            End Set
        End Property
        
        '上記以外の農業所得の状況
        '12表･ｱ面.農業所得･12ｴ 
        '③所得金額 
        Public Property NogyoKazei12G() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei12G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei13A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        '給与所得の状況
        '13表･ｱ面.給与･13ｱ 
        '①総額 
        Public Property NogyoKazei13A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei13A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei13C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
        '給与所得の状況
        '13表･ｱ面.給与･13ｲ 
        '②給与所得控除額 
        Public Property NogyoKazei13C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei13C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei13F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13FColumn.ColumnName) = value
            End Set
        End Property
        
        '給与所得の状況
        '13表･ｱ面.給与･13ｳ 
        '③所得金額 
        Public Property NogyoKazei13F() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei13F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei13G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13GColumn.ColumnName) = value
            End Set
        End Property
        
        '給与所得の状況
        '13表･ｱ面.給与･13ｴ 
        '④所得金額計（③－④） 
        Public Property NogyoKazei13G() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei13G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei14A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14AColumn.ColumnName) = value
            End Set
        End Property
        
        '雑（その他）所得の状況
        '14表･ｱ面.その他･14ｱ 
        '①総額 
        Public Property NogyoKazei14A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei14A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei14C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14CColumn.ColumnName) = value
            End Set
        End Property
        
        '雑（その他）所得の状況
        '14表･ｱ面.その他･14ｲ 
        '②必要経費 
        Public Property NogyoKazei14C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei14C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei14F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14FColumn.ColumnName) = value
            End Set
        End Property
        
        '雑（その他）所得の状況
        '14表･ｱ面.その他･14ｳ 
        '③所得金額 
        Public Property NogyoKazei14F() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei14F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei14G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14GColumn.ColumnName) = value
            End Set
        End Property
        
        '雑（その他）所得の状況
        '14表･ｱ面.その他･14ｴ 
        '④所得金額計（①－②－③） 
        Public Property NogyoKazei14G() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei14G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei15A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15AColumn.ColumnName) = value
            End Set
        End Property
        
        '一時所得の状況
        '15表･ｱ面.一時･15ｱ 
        '①総額 
        Public Property NogyoKazei15A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei15A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei15C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15CColumn.ColumnName) = value
            End Set
        End Property
        
        '一時所得の状況
        '15表･ｱ面.一時･15ｲ 
        '②必要経費 
        Public Property NogyoKazei15C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei15C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei15F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15FColumn.ColumnName) = value
            End Set
        End Property
        
        '一時所得の状況
        '15表･ｱ面.一時･15ｳ 
        '③所得金額 
        Public Property NogyoKazei15F() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei15F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei15G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15GColumn.ColumnName) = value
            End Set
        End Property
        
        '一時所得の状況
        '15表･ｱ面.一時･15ｴ 
        '④所得金額計（(③－(5)－(6))×1/2） 
        Public Property NogyoKazei15G() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei15G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei16A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16AColumn.ColumnName) = value
            End Set
        End Property
        
        '株式等の譲渡所得の状況
        '16表･ｱ面.株式･16ｱ 
        '①総額 
        Public Property NogyoKazei16A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei16A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei16C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16CColumn.ColumnName) = value
            End Set
        End Property
        
        '株式等の譲渡所得の状況
        '16表･ｱ面.株式･16ｲ 
        '②必要経費 
        Public Property NogyoKazei16C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei16C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei16F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16FColumn.ColumnName) = value
            End Set
        End Property
        
        '株式等の譲渡所得の状況
        '16表･ｱ面.株式･16ｳ 
        '③所得金額 
        Public Property NogyoKazei16F() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei16F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei16G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16GColumn.ColumnName) = value
            End Set
        End Property
        
        '株式等の譲渡所得の状況
        '16表･ｱ面.株式･16ｴ 
        '④所得金額計（③－⑭－⑮－⑯－金16） 
        Public Property NogyoKazei16G() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei16G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei17A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17AColumn.ColumnName) = value
            End Set
        End Property
        
        '山林所得の状況
        '17表･ｱ面.山林･17ｱ 
        '①総額 
        Public Property NogyoKazei17A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei17A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei17B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17BColumn.ColumnName) = value
            End Set
        End Property
        
        '山林所得の状況
        '17表･ｱ面.山林･17ｲ 
        '②必要経費 
        Public Property NogyoKazei17B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei17B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei17C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
