Option Strict Off
Option Explicit On

Partial Public Class Shz6ShuFhyo5KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz6ShuFhyo5KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5Shouhizei17Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei17KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Shouhizei17Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei17KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Shouhizei18() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei18Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Shouhizei18() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Shouhizei18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Shouhizei18Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei18KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Shouhizei18Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei18KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Shouhizei18Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Shouhizei19() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei19Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Shouhizei19() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Shouhizei19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Shouhizei19Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei19KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei19KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Shouhizei19Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei19KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Shouhizei19Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei19KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu20() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu20Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu20Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu20KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu20KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu20Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu20KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu20Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu20KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu21() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu21() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu21Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu21Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu21Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu21MinashiKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21MinashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21MinashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu21MinashiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21MinashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu21MinashiKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu21MinashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu22() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu22Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu22() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu22Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu22KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu22KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu22Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu22KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu22Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu22KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu23() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu23Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu23() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu23Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu23KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu23KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu23Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu23KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu23Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu23KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu24() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu24Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu24() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu24Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu24KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu24KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu24Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu24KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu24Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu24KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu25() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu25() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu25Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu25KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu25KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu25Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu25KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu25Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu25KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu26() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu26Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu26() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu26Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu26KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu26KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu26Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu26KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu26Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu26KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu27() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu27Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu27() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu27Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
