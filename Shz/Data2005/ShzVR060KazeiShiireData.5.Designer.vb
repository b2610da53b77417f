Option Strict Off
Option Explicit On

Partial Public Class ShzVR060KazeiShiireData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiShiireRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku10D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku10D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku10D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku10E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku10E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku10E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku10F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku10F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku10F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku10G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku10G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku10G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKaribarai11() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKaribarai11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKaribarai11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireZeikomi11() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireZeikomi11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireZeikomi11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku11() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKaribarai12() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKaribarai12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKaribarai12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireZeikomi12() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireZeikomi12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireZeikomi12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku12() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKaribarai13() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKaribarai13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKaribarai13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireZeikomi13() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireZeikomi13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireZeikomi13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku13() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKaribarai14() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKaribarai14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKaribarai14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireZeikomi14() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireZeikomi14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireZeikomi14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku14() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR060KazeiShiire.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR060KazeiShiire.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'LastUpdateUserID' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR060KazeiShiire.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'LastUpdateTime' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku1Null()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku1DNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku1DNull()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku1DKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1DKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku1DKbnNull()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1DKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku1ENull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1EColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku1ENull()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1EColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku1EKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1EKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku1EKbnNull()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1EKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
