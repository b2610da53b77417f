Option Strict Off

Partial Public Class Shz8perFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5_2Kingaku9D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku9DWariai() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DWariaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku9DWariai() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DWariaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku9DWariaiKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DWariaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku9DWariaiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DWariaiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku10A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku10A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku10B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku10B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku10C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku10C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku10D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku10D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku10DWariai() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku10DWariai() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku10DWariaiKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku10DWariaiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku11A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku11A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku11B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku11B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku11C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku11C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku11D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku11D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku11DWariai() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku11DWariai() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku11DWariaiKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku11DWariaiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku12A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku12A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku12B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku12B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku12C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku12C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku12D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku12D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku13A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku13A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku13AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku13AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku13B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku13B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku13BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku13BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku13C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku13C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku13CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku13CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo5_2Kingaku13D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
