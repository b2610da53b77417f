Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz8perFhyo5_2KaniData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz8perFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow

        Public Property Fhyo5_2Kingaku17BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku17C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku17C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku17CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku17CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku17D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku17D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku18A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku18A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku18AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku18AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku18B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku18B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku18BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku18BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku18C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku18C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku18CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku18CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku18D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku18D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku19AMinashi() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AMinashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku19AMinashi() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AMinashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku19A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku19A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku19AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku19AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku19BMinashi() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BMinashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku19BMinashi() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BMinashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku19B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku19B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku19BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku19BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku19CMinashi() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CMinashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku19CMinashi() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CMinashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku19C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku19C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku19CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku19CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku19DMinashi() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19DMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19DMinashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku19DMinashi() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19DMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19DMinashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku19D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku19D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku20A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku20A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku20AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku20AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku20B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku20B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku20BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20BKbnColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
