Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR060KazeiFudosanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiFudosanRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''固定資産税_12(c)家屋
        '''</summary>
        Public Property FudosanKazei12C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei12C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_12(d)土地
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_12(d)土地
        '''</summary>
        Public Property FudosanKazei12D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei12D' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_12(e)償却資産
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_12(e)償却資産
        '''</summary>
        Public Property FudosanKazei12E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei12E' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_12(f)未評価土地・家屋
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_12(f)未評価土地・家屋
        '''</summary>
        Public Property FudosanKazei12F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei12F' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_12(g)0課税
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_12(g)0課税
        '''</summary>
        Public Property FudosanKazei12G() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei12G' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(a)非課税
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(a)非課税
        '''</summary>
        Public Property FudosanKazei13A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei13A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(b)都市計画税
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(b)都市計画税
        '''</summary>
        Public Property FudosanKazei13B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei13B' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(c)相続人申告
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(c)相続人申告
        '''</summary>
        Public Property FudosanKazei13C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei13C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(d)大規模
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(d)大規模
        '''</summary>
        Public Property FudosanKazei13D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei13D' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(e)専門学校等
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(e)専門学校等
        '''</summary>
        Public Property FudosanKazei13E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei13E' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(f)0課税
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(f)0課税
        '''</summary>
        Public Property FudosanKazei13F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei13F' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(g)各種非課税
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_13(g)各種非課税
        '''</summary>
        Public Property FudosanKazei13G() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei13G' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(a)土地(b.と.を除く)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(a)土地(b.と.を除く)
        '''</summary>
        Public Property FudosanKazei14A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei14A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(b)土地(相続税課税中)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(b)土地(相続税課税中)
        '''</summary>
        Public Property FudosanKazei14B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei14B' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(c)家屋(d.と.を除く)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(c)家屋(d.と.を除く)
        '''</summary>
        Public Property FudosanKazei14C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei14C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(d)家屋(相続税課税中)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(d)家屋(相続税課税中)
        '''</summary>
        Public Property FudosanKazei14D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei14D' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(e)小規模住宅
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(e)小規模住宅
        '''</summary>
        Public Property FudosanKazei14E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei14E' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(f)都市計画量
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(f)都市計画量
        '''</summary>
        Public Property FudosanKazei14F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei14F' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(g)0課税
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_14(g)0課税
        '''</summary>
        Public Property FudosanKazei14G() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei14G' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14GColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_15(a)商業地等
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei15A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei15AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''固定資産税_15(a)商業地等
        '''</summary>
        Public Property FudosanKazei15A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei15AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei15A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei15AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR060KazeiFudosan.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'RowVersion' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR060KazeiFudosan.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'LastUpdateUserID' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_ShzVR060KazeiFudosan.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'LastUpdateTime' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
