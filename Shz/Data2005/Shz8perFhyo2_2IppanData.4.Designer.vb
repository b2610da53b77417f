Partial Public Class Shz8perFhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Shz8perFhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo2_2Kingaku15D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku16A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku16A() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku16B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku16B() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku16C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku16C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku16D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku16D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku17A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku17A() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku17B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku17B() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku17C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku17C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku17D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17DColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku17D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17DColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku18A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku18A() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku18B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku18B() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku18C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku18C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku18D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18DColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku18D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18DColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku19A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku19A() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku19B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku19B() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku19C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku19C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku19D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19DColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku19D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19DColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku20A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku20A() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku20AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20AKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku20AKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20AKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20AKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku20B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku20B() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku20BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20BKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku20BKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20BKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20BKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku20C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku20C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku20CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20CKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku20CKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20CKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20CKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku20D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20DColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku20D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20DColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku21A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        Public Property Fhyo2_2Kingaku21A() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        Public Property NFhyo2_2Kingaku21AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21AKbnColumn.ColumnName) = value
            End Set
        End Property
    End Class

End Class
