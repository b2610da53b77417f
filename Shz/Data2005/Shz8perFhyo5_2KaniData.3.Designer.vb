Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz8perFhyo5_2KaniData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz8perFhyo5_2KaniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Function NewT_Shz8perFhyo5_2KaniRow() As T_Shz8perFhyo5_2KaniRow
            Return CType(Me.NewRow,T_Shz8perFhyo5_2KaniRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz8perFhyo5_2KaniRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz8perFhyo5_2KaniRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz8perFhyo5_2KaniRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz8perFhyo5_2KaniRowChanged(Me, New T_Shz8perFhyo5_2KaniRowChangeEvent(CType(e.Row,T_Shz8perFhyo5_2KaniRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz8perFhyo5_2KaniRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz8perFhyo5_2KaniRowChanging(Me, New T_Shz8perFhyo5_2KaniRowChangeEvent(CType(e.Row,T_Shz8perFhyo5_2KaniRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz8perFhyo5_2KaniRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz8perFhyo5_2KaniRowDeleted(Me, New T_Shz8perFhyo5_2KaniRowChangeEvent(CType(e.Row,T_Shz8perFhyo5_2KaniRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz8perFhyo5_2KaniRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz8perFhyo5_2KaniRowDeleting(Me, New T_Shz8perFhyo5_2KaniRowChangeEvent(CType(e.Row,T_Shz8perFhyo5_2KaniRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveT_Shz8perFhyo5_2KaniRow(ByVal row As T_Shz8perFhyo5_2KaniRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class T_Shz8perFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz8perFhyo5_2Kani As T_Shz8perFhyo5_2KaniDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz8perFhyo5_2Kani = CType(Me.Table,T_Shz8perFhyo5_2KaniDataTable)
        End Sub
        
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableT_Shz8perFhyo5_2Kani.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(tableT_Shz8perFhyo5_2Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableT_Shz8perFhyo5_2Kani.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku1A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku1A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku1AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku1AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku1B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku1B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku1BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku1BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku1C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku1C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku1CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku1CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku1D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku1D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku2A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku2A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku2B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku2B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku2C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku2C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku2D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku2D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku3A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku3A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku3B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku3B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku3C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku3C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku3D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku3D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku4A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku4A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku4B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku4B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku4C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku4C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku4D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku4D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku5A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku5A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku5B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
