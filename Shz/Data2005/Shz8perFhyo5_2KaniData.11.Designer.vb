Option Strict Off
Option Explicit On

Partial Public Class Shz8perFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Function IsFhyo5_2Kingaku18BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku18BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku18BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku18BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku18CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku18CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku18CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku18CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku18DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku18DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku19AMinashiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AMinashiColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku19AMinashiNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AMinashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku19ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku19ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku19AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku19AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku19BMinashiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BMinashiColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku19BMinashiNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BMinashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku19BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku19BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku19BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku19BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku19CMinashiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CMinashiColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku19CMinashiNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CMinashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku19CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku19CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku19CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku19CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku19DMinashiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19DMinashiColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku19DMinashiNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19DMinashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku19DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku19DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku19DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku20ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku20ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku20AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku20AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku20BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku20BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku20BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku20BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku20CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku20CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku20CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku20CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku20DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku20DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku20DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku21ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku21ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku21AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku21AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku21BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku21BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku21BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku21BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku21CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku21CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku21CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku21CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku21DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku21DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku21DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku22ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku22ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku22AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku22AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku22BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku22BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku22BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku22BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku22CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku22CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku22CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku22CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku22DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku22DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku22DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku23ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku23ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku23AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku23AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku23BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku23BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku23BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku23BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku23CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku23CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku23CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku23CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku23DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku23DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku23DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku24ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku24ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku24AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku24AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku24BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku24BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku24BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku24BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku24CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku24CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku24CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku24CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku24DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku24DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku24DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku25ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku25ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku25AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku25AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku25BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku25BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku25BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku25BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku25CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku25CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku25CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku25CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku25DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku25DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku25DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku26ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku26ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku26AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku26AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku26BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku26BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku26BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku26BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku26CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku26CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
