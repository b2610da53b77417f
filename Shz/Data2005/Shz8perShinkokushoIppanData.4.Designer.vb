Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz8perShinkokushoIppanData
    Inherits DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Shz8perShinkokushoIppanRow
        Inherits DataRow

        Public Property NIppanKingaku2Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku2Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku3() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku3Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku3Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku3Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku4() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku4Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku4Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku4Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku5() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku5Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku5Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku5Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku6() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku6Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku6Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku6Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku7() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku7Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku8() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku8Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku9() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku9Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku10() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku10Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku11() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku11Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku11Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku11Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku12() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku12Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku12Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku12Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku13() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku13Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku13Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku13Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku14() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku14Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku14Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku14() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku14Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku14Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku15() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku15Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku15Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku15() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku15Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku15Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku15Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku15Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku16() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku16Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku16Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku16() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku16Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku16Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku16Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku16Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku17() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku17Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku17Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku17() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku17Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku17Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku17Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku17Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property NIppanKingaku18() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku18Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku18Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku18() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku18Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku18Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku18Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku18Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property NIppanKingaku19() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku19Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku19Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku19() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku19Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku19Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku20() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku20Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku20Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku20() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku20Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku20Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku21() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku21Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku21Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
