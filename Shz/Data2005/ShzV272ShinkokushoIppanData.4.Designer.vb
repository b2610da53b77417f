Partial Public Class ShzV272ShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272ShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        '代表者の氏名:DaihyoshaName
        ' <summary>
        '代表者の氏名
        ' </summary>
        Public Property DaihyoshaName() As String
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'DaihyoshaName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者の氏名・区分:DaihyoshaNameKbn
        ' <summary>
        '代表者の氏名・区分
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'DaihyoshaNameKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '課税期間（自）:FromKazeiKikan
        ' <summary>
        '課税期間（自）
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikan() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.FromKazeiKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzV272ShinkokushoIppan.FromKazeiKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'FromKazeiKikan' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        '課税期間（至）:ToKazeiKikan
        ' <summary>
        '課税期間（至）
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikan() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.ToKazeiKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzV272ShinkokushoIppan.ToKazeiKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ToKazeiKikan' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        '申告書区分:ShinkokushoKbn
        ' <summary>
        '申告書区分
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokushoKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.ShinkokushoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokushoKbn() As String
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.ShinkokushoKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ShinkokushoKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '課税期間（自・中間申告期間）:FromChukanShinkokuKikan
        ' <summary>
        '課税期間（自・中間申告期間）
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromChukanShinkokuKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzV272ShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'FromChukanShinkokuKikan' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        '課税期間（至・中間申告期間）:ToChukanShinkokuKikan
        ' <summary>
        '課税期間（至・中間申告期間）
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToChukanShinkokuKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzV272ShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ToChukanShinkokuKikan' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        '申告内容１:IppanKingaku1
        ' <summary>
        '申告内容１
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku1() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku1() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku1' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        '申告内容１・区分:IppanKingaku1Kbn
        ' <summary>
        '申告内容１・区分
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku1Kbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku1Kbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '申告内容２:IppanKingaku2
        ' <summary>
        '申告内容２
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku2() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku2() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        '申告内容２・区分:IppanKingaku2Kbn
        ' <summary>
        '申告内容２・区分
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku2Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku2Kbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku2Kbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '申告内容３:IppanKingaku3
        ' <summary>
        '申告内容３
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku3() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku3() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku3' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        '申告内容３・区分:IppanKingaku3Kbn
        ' <summary>
        '申告内容３・区分
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku3Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku3Kbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku3Kbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '申告内容４:IppanKingaku4
        ' <summary>
        '申告内容４
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku4() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku4() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku4' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        '申告内容４・区分:IppanKingaku4Kbn
        ' <summary>
        '申告内容４・区分
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku4Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku4Kbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku4Kbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '申告内容５:IppanKingaku5
        ' <summary>
        '申告内容５
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku5() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku5() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku5' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        '申告内容５・区分:IppanKingaku5Kbn
        ' <summary>
        '申告内容５・区分
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku5Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku5Kbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku5Kbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '申告内容６:IppanKingaku6
        ' <summary>
        '申告内容６
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku6() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku6() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku6Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku6' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        '申告内容６・区分:IppanKingaku6Kbn
        ' <summary>
        '申告内容６・区分
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku6Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku6Kbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku6Kbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '申告内容７:IppanKingaku7
        ' <summary>
        '申告内容７
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku7() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku7() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku7Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku7' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        '申告内容８:IppanKingaku8
        ' <summary>
        '申告内容８
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku8() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku8() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku8Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku8' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        '申告内容９:IppanKingaku9
        ' <summary>
        '申告内容９
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku9() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku9() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku9Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku9' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        '申告内容１０:IppanKingaku10
        ' <summary>
        '申告内容１０
        ' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku10() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku10Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
