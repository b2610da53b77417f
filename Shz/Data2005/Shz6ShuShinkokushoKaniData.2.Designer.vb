Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz6ShuShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz6ShuShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property DaihyoshaFurigana() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'DaihyoshaFurigana' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'DaihyoshaFuriganaKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaName() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'DaihyoshaName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'DaihyoshaNameKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriTantoshaName() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KeiriTantoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KeiriTantoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriTantoshaName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.KeiriTantoshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KeiriTantoshaName' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KeiriTantoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriTantoshaNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriTantoshaNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KeiriTantoshaNameKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikan() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.FromKazeiKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikan() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_Shz6ShuShinkokushoKani.FromKazeiKikanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'FromKazeiKikan' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikan() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ToKazeiKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikan() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_Shz6ShuShinkokushoKani.ToKazeiKikanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'ToKazeiKikan' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokushoKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ShinkokushoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokushoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.ShinkokushoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'ShinkokushoKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromChukanShinkokuKikan() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_Shz6ShuShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'FromChukanShinkokuKikan' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToChukanShinkokuKikan() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_Shz6ShuShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'ToChukanShinkokuKikan' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku1() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku1Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku1Kbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku2() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku2Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku2Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku2Kbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku3() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku3Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku3KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku3Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku3KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku3Kbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku4() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku4' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku4Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku4KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku4Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku4KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku4Kbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku5() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku5' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku5Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku5KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku5Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku5KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku5Kbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku6() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku6' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku6Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku6KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku6KbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
