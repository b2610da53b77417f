Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz8perFhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perFhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo2_2Kingaku21AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku21B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku21B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku21BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku21BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku21C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku21C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku21CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku21CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku21D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku21D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku22A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku22A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku22B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku22B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku22C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku22C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku22D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku22D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableT_Shz8perFhyo2_2Ippan.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perFhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CDate(Me(Me.tableT_Shz8perFhyo2_2Ippan.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsFhyo2_2Kingaku1ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1AColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku1ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku1AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1AKbnColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku1AKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku1BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku1BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku1BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1BKbnColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku1BKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku1CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku1CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku1CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku1CKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku1DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1DColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku1DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku2DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku2DColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku2DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku2DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku3DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku3DColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku3DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku3DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku4DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku4DColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku4DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku4DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku5DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku5DColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku5DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku5DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku6DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku6DColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku6DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku6DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku7DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku7DColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku7DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku7DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKazeiUriageRateNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.KazeiUriageRateColumn.ColumnName)
        End Function

        Public Sub SetKazeiUriageRateNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.KazeiUriageRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKazeiUriageRateKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.KazeiUriageRateKbnColumn.ColumnName)
        End Function

        Public Sub SetKazeiUriageRateKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.KazeiUriageRateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku8ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8AColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku8ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku8AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8AKbnColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku8AKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku8BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8BColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku8BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku8BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8BKbnColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku8BKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku8CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8CColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku8CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku8CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8CKbnColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku8CKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku8DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8DColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku8DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku9ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku9ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku9AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9AKbnColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku9AKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku9BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku9BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku9BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9BKbnColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku9BKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku9CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku9CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku9CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku9CKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku9DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9DColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku9DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku10ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10AColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku10ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku10BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10BColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku10BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku10CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName)
        End Function

        Public Sub SetFhyo2_2Kingaku10CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFhyo2_2Kingaku10DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10DColumn.ColumnName)
        End Function

    End Class

End Class
