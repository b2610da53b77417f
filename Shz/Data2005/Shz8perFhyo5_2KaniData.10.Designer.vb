Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz8perFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5_2Keisanshiki30C() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Keisanshiki30CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Keisanshiki30CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku30C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku30C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku30CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku30CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Keisanshiki30D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Keisanshiki30D() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Keisanshiki30DKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Keisanshiki30DKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku30D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku30D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku30DKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku30DKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz8perFhyo5_2Kani.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perFhyo5_2Kani.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz8perFhyo5_2Kani.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Function IsFhyo5_2Kingaku1ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku1ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku1AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku1AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku1BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku1BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku1BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku1BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku1CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku1CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku1CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku1CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku1DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku1DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku2ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku2ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku2BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku2BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku2CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku2CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku2DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku2DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku3ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku3ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku3BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku3BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku3CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku3CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku3DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku3DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku4ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku4ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku4BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku4BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku4CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku4CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku4DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku4DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku5ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku5ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku5BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku5BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku5CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku5CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku5DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku5DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku6ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku6ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku6AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku6AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku6BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku6BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku6BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku6BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku6CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku6CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku6CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku6CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku6DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku6DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku7ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku7ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku7BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku7BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku7CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku7CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku7DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku7DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku7DWariaiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DWariaiColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku7DWariaiNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DWariaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku7DWariaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DWariaiKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku7DWariaiKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DWariaiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku8ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku8ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku8BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku8BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
