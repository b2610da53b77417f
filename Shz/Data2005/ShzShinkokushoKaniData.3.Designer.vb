Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzShinkokushoKaniData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_ShzShinkokushoKaniRow
        Inherits Global.System.Data.DataRow

        Public Property Yohi() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.YohiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YohiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZeimuShochoName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.ZeimuShochoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeimuShochoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.ZeimuShochoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZeimuShochoNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeimuShochoNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNozeichiAddressInyoMotoKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddressInyoMotoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNozeichiAddress1() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.NozeichiAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddress1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.NozeichiAddress1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NNozeichiAddress2() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.NozeichiAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddress2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.NozeichiAddress2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NNozeichiAddressKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.NozeichiAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddressKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.NozeichiAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNozeichiTel() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.NozeichiTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTel() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.NozeichiTelColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNozeichiTelKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.NozeichiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.NozeichiTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYagoFurigana() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.YagoFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoFurigana() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.YagoFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYagoFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.YagoFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoFuriganaKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.YagoFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYago() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.YagoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Yago() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.YagoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYagoKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.YagoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YagoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.YagoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YagoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFurigana() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NDaihyoshaName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.DaihyoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.DaihyoshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NDaihyoshaNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeiriTantoshaName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KeiriTantoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KeiriTantoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriTantoshaName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.KeiriTantoshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KeiriTantoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeiriTantoshaNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriTantoshaNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFromKazeiKikan() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.FromKazeiKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikan() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_ShzShinkokushoKani.FromKazeiKikanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NToKazeiKikan() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.ToKazeiKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikan() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_ShzShinkokushoKani.ToKazeiKikanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShinkokushoKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.ShinkokushoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokushoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.ShinkokushoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFromChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromChukanShinkokuKikan() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_ShzShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NToChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToChukanShinkokuKikan() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_ShzShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku1() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku1Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku2() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku2Kbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku2Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku3() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku3Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
