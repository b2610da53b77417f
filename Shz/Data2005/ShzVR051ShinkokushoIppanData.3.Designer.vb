Option Strict Off
Option Explicit On

Partial Public Class ShzVR051ShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051ShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzVR051ShinkokushoIppan As T_ShzVR051ShinkokushoIppanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzVR051ShinkokushoIppan = CType(Me.Table,T_ShzVR051ShinkokushoIppanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.JimushoIDColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzVR051ShinkokushoIppan.NaibuIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokushoSofuKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokushoSofuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'ShinkokushoSofuKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokan() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.ShokanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.ShokanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shokan() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.ShokanColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'Shokan' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.ShokanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYohi() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.YohiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.YohiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Yohi() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.YohiColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'Yohi' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.YohiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeimuShochoName() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.ZeimuShochoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeimuShochoName() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.ZeimuShochoNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'ZeimuShochoName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeimuShochoNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeimuShochoNameKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'ZeimuShochoNameKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddressInyoMotoKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddressInyoMotoKbn() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'NozeichiAddressInyoMotoKbn'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddress1() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddress1() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddress1Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'NozeichiAddress1' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddress2() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddress2() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddress2Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'NozeichiAddress2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddressKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddressKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'NozeichiAddressKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTel() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTel() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiTelColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'NozeichiTel' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiTelKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'NozeichiTelKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYagoFurigana() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoFurigana() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoFuriganaColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'YagoFurigana' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYagoFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoFuriganaKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'YagoFuriganaKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYago() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Yago() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'Yago' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYagoKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'YagoKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.YagoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFurigana() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'DaihyoshaFurigana' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'DaihyoshaFuriganaKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaName() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaName() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'DaihyoshaName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'DaihyoshaNameKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikan() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.FromKazeiKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR051ShinkokushoIppan.FromKazeiKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'FromKazeiKikan' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
