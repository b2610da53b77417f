Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        '納税地・本店又は主たる事務所所在地（引用元区分）
        Public Property NozeichiAddressInyoMotoKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地・本店又は主たる事務所所在地（１）
        Public Property NNozeichiAddress1() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        '納税地・本店又は主たる事務所所在地（１）
        Public Property NozeichiAddress1() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddress1Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        '納税地・本店又は主たる事務所所在地（２）
        Public Property NNozeichiAddress2() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        '納税地・本店又は主たる事務所所在地（２）
        Public Property NozeichiAddress2() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddress2Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        '納税地・本店又は主たる事務所所在地（所在区分）
        Public Property NNozeichiAddressKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地・本店又は主たる事務所所在地（所在区分）
        Public Property NozeichiAddressKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地・電話番号
        Public Property NNozeichiTel() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.NozeichiTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地・電話番号
        Public Property NozeichiTel() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.NozeichiTelColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地・電話区分
        Public Property NNozeichiTelKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.NozeichiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '納税地・電話区分
        Public Property NozeichiTelKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.NozeichiTelKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '屋号フリガナ
        Public Property NYagoFurigana() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.YagoFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        '屋号フリガナ
        Public Property YagoFurigana() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.YagoFuriganaColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        '屋号フリガナ（区分）
        Public Property NYagoFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '屋号フリガナ（区分）
        Public Property YagoFuriganaKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '屋号
        Public Property NYago() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.YagoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        '屋号
        Public Property Yago() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.YagoColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        '屋号（区分）
        Public Property NYagoKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.YagoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YagoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '屋号（区分）
        Public Property YagoKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.YagoKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YagoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者氏名フリガナ
        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者氏名フリガナ
        Public Property DaihyoshaFurigana() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者氏名フリガナ（区分）
        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者氏名フリガナ（区分）
        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者氏名
        Public Property NDaihyoshaName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者氏名
        Public Property DaihyoshaName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者氏名（区分）
        Public Property NDaihyoshaNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '代表者氏名（区分）
        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '経理担当者氏名
        Public Property NKeiriTantoshaName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KeiriTantoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KeiriTantoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        '経理担当者氏名
        Public Property KeiriTantoshaName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.KeiriTantoshaNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KeiriTantoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        '経理担当者氏名（区分）
        Public Property NKeiriTantoshaNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KeiriTantoshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KeiriTantoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '経理担当者氏名（区分）
        Public Property KeiriTantoshaNameKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.KeiriTantoshaNameKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KeiriTantoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '課税期間（自)
        Public Property NFromKazeiKikan() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.FromKazeiKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        '課税期間（自)
        Public Property FromKazeiKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzShinkokushoIppan.FromKazeiKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        '課税期間（至)
        Public Property NToKazeiKikan() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.ToKazeiKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        '課税期間（至)
        Public Property ToKazeiKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzShinkokushoIppan.ToKazeiKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        '申告書区分
        Public Property NShinkokushoKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.ShinkokushoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '申告書区分
        Public Property ShinkokushoKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.ShinkokushoKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '中間申告対象期間（自)
        Public Property NFromChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        '中間申告対象期間（自)
        Public Property FromChukanShinkokuKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        '中間申告対象期間（至)
        Public Property NToChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        '中間申告対象期間（至)
        Public Property ToChukanShinkokuKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        '一般用３（１）金額
        Public Property NIppanKingaku1() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        '一般用３（１）金額
        Public Property IppanKingaku1() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        '一般用３（１）金額（区分）
        Public Property NIppanKingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '一般用３（１）金額（区分）
        Public Property IppanKingaku1Kbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '一般用３（２）金額
        Public Property NIppanKingaku2() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        '一般用３（２）金額
        Public Property IppanKingaku2() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        '一般用３（２）金額（区分）
        Public Property NIppanKingaku2Kbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '一般用３（２）金額（区分）
        Public Property IppanKingaku2Kbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '一般用３（３）金額
        Public Property NIppanKingaku3() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        '一般用３（３）金額
        Public Property IppanKingaku3() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        '一般用３（３）金額（区分）
        Public Property NIppanKingaku3Kbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '一般用３（３）金額（区分）
        Public Property IppanKingaku3Kbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '一般用３（４）金額
        Public Property NIppanKingaku4() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        '一般用３（４）金額
        Public Property IppanKingaku4() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        '一般用３（４）金額（区分）
        Public Property NIppanKingaku4Kbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
