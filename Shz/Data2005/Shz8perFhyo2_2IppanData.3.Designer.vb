Option Strict Off
Option Explicit On

Partial Public Class Shz8perFhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perFhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku1BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku1BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku1C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku1CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku1CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku1D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku1D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku2D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku2D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku3D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku3D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku4D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku4D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku5D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku5D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku5DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku6D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku6D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku6DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku7D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku7DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku7D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku7DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NKazeiUriageRate() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.KazeiUriageRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KazeiUriageRate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.KazeiUriageRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NKazeiUriageRateKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.KazeiUriageRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.KazeiUriageRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KazeiUriageRateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.KazeiUriageRateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.KazeiUriageRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku8A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku8A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku8AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku8AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku8B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku8B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku8BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku8BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku8C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku8C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku8CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku8CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku8D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku8D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku9A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku9A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku9AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku9AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku9B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku9B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku9BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku9BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku9C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhyo2_2Kingaku9C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NFhyo2_2Kingaku9CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
