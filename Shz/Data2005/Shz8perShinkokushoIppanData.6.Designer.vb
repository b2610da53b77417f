Partial Public Class Shz8perShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz8perShinkokushoIppan.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_Shz8perShinkokushoIppan.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Function IsShinkokushoSofuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetShinkokushoSofuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShokanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ShokanColumn.ColumnName)
        End Function
        
        Public Sub SetShokanNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ShokanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYohiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.YohiColumn.ColumnName)
        End Function
        
        Public Sub SetYohiNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.YohiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZeimuShochoNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ZeimuShochoNameColumn.ColumnName)
        End Function
        
        Public Sub SetZeimuShochoNameNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ZeimuShochoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZeimuShochoNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName)
        End Function
        
        Public Sub SetZeimuShochoNameKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiAddressInyoMotoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName)
        End Function
        
        Public Sub SetNozeichiAddressInyoMotoKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiAddress1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddress1Column.ColumnName)
        End Function
        
        Public Sub SetNozeichiAddress1Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddress1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiAddress2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddress2Column.ColumnName)
        End Function
        
        Public Sub SetNozeichiAddress2Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddress2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName)
        End Function
        
        Public Sub SetNozeichiAddressKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiTelNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.NozeichiTelColumn.ColumnName)
        End Function
        
        Public Sub SetNozeichiTelNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiTelColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.NozeichiTelKbnColumn.ColumnName)
        End Function
        
        Public Sub SetNozeichiTelKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiTelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYagoFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.YagoFuriganaColumn.ColumnName)
        End Function
        
        Public Sub SetYagoFuriganaNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.YagoFuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYagoFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName)
        End Function
        
        Public Sub SetYagoFuriganaKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYagoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.YagoColumn.ColumnName)
        End Function
        
        Public Sub SetYagoNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.YagoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYagoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.YagoKbnColumn.ColumnName)
        End Function
        
        Public Sub SetYagoKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.YagoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDaihyoshaFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName)
        End Function
        
        Public Sub SetDaihyoshaFuriganaNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDaihyoshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName)
        End Function
        
        Public Sub SetDaihyoshaFuriganaKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDaihyoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaNameColumn.ColumnName)
        End Function
        
        Public Sub SetDaihyoshaNameNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDaihyoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName)
        End Function
        
        Public Sub SetDaihyoshaNameKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeiriTantoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KeiriTantoshaNameColumn.ColumnName)
        End Function
        
        Public Sub SetKeiriTantoshaNameNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KeiriTantoshaNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeiriTantoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KeiriTantoshaNameKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKeiriTantoshaNameKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KeiriTantoshaNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFromKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.FromKazeiKikanColumn.ColumnName)
        End Function
        
        Public Sub SetFromKazeiKikanNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.FromKazeiKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsToKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ToKazeiKikanColumn.ColumnName)
        End Function
        
        Public Sub SetToKazeiKikanNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ToKazeiKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShinkokushoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ShinkokushoKbnColumn.ColumnName)
        End Function
        
        Public Sub SetShinkokushoKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ShinkokushoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFromChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName)
        End Function
        
        Public Sub SetFromChukanShinkokuKikanNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsToChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName)
        End Function
        
        Public Sub SetToChukanShinkokuKikanNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku1Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku1Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku1KbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku2Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku2Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku2KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku2KbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku3Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku3Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku3KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku3KbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku4Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku4Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku4KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku4KbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku5Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku5Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku5KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku5KbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku6Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku6Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku6KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku6KbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku7Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku7Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku7Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku8Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku8Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku8Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku9Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku9Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku9Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku10Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku10Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku11Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku11Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku12Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku12Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku12Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku13Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku13Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku14Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku14Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku14Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku15Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku15Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku15Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku15KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku15KbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku16Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku16Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku16Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku16Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku16KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku16KbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku17Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku17Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku17Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku17Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku17KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku17KbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku18Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku18Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku18Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku18Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku18KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku18KbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku19Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku19Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku19Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku19Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku20Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku20Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku20Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku20Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku21Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku21Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku21Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku21Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku22Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku22Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku22Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku22Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku23Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku23Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku23Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku23Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku24Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku24Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku24Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku24Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku25Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku25Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku25Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku25Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku26Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku26Column.ColumnName)
        End Function
        
        Public Sub SetIppanKingaku26Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku26Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKappuKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KappuKijunYukoColumn.ColumnName)
        End Function
        
        Public Sub SetKappuKijunYukoNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KappuKijunYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKappuKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KappuKijunMukoColumn.ColumnName)
        End Function
        
        Public Sub SetKappuKijunMukoNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KappuKijunMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNobebaraiKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName)
        End Function
        
        Public Sub SetNobebaraiKijunYukoNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNobebaraiKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName)
        End Function
        
        Public Sub SetNobebaraiKijunMukoNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKojiShinkoKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName)
        End Function
        
        Public Sub SetKojiShinkoKijunYukoNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
