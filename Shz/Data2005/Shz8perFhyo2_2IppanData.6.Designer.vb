Partial Public Class Shz8perFhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Shz8perFhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Sub SetFhyo2_2Kingaku10DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku11ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku11ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku11BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku11BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku11CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku11CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku11DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku11DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku12ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku12ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku12BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku12BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku12CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku12CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku12DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku12DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku13ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku13ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku13BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku13BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku13CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku13CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku13DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku13DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku14ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku14ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku14BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku14BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku14CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku14CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku14DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku14DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku15ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku15ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku15BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku15BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku15CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku15CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku15DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku15DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku16ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku16ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku16BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku16BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku16CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku16CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku16DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku16DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku16DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku17ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku17ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku17BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku17BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku17CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku17CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku17DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku17DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku17DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku18ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku18ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku18BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku18BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku18CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku18CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku18DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku18DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku18DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku19ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku19ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku19BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku19BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku19CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku19CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku19DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku19DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku19DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku20ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku20ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku20AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku20AKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku20BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku20BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku20BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku20BKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku20CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku20CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku20CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku20CKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku20DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku20DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku20DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku21ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku21ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku21AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku21AKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku21BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku21BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku21BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku21BKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku21CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku21CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku21CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku21CKbnNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku21DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku21DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku21DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku22ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku22ANull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku22BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku22BNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku22CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku22CNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2_2Kingaku22DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo2_2Kingaku22DNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku22DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.RowVersionColumn.ColumnName)
        End Function
        
        Public Sub SetRowVersionNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo2_2Ippan.LastUpdateTimeColumn.ColumnName)
        End Function
        
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_Shz8perFhyo2_2Ippan.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class T_Shz8perFhyo2_2IppanRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_Shz8perFhyo2_2IppanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As T_Shz8perFhyo2_2IppanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As T_Shz8perFhyo2_2IppanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub T_Shz8perFhyo2_2IppanRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz8perFhyo2_2IppanRowChangeEvent)
End Class
