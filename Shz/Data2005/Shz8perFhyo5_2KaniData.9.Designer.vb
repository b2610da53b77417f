Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz8perFhyo5_2KaniData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz8perFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow

        Public Property Fhyo5_2Kingaku27C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku27CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku27CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku27D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku27D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku28A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku28A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku28AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku28AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku28B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku28B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku28BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku28BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku28C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku28C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku28CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku28CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku28D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku28D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku29A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku29AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku29B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku29BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku29C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku29CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku29D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku29D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Keisanshiki30A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Keisanshiki30A() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Keisanshiki30AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Keisanshiki30AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku30A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku30A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku30AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku30AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Keisanshiki30B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Keisanshiki30B() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Keisanshiki30BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Keisanshiki30BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku30B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku30B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Kingaku30BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_2Kingaku30BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo5_2Keisanshiki30C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30CColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
