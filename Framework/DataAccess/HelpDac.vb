' Looks up the help mapping for a control in M_FwkHelpMap and returns it as a HelpData. Unlike the
' classes built on DacBase, GetHelpData creates, opens and disposes its own connection and
' command. It binds HelpID, ControlID and the user's SubSystemVersion as typed parameters.
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Data.SqlClient

<Framework.Library.Attribute.ClassVersionAttribute("10.0.0")> _
Public Class HelpDac
    Public Function GetHelpData(ByVal UserContext As Framework.Data.UserContextData, ByVal HelpID As String, ByVal ControlID As String) As Framework.Data.HelpData

        Dim con As SqlConnection
        Dim cmd As SqlCommand

        Try
            con = Connection.Create("Pap05DB")

            cmd = con.CreateCommand()
            cmd.CommandType = CommandType.Text
            cmd.CommandTimeout = ServerConfiguration.Instance.CommandTimeout("Pap05DB")

            ' The collate clause applies to the ControlID comparison, which makes that match
            ' case-insensitive under japanese_CI_AS.
            cmd.CommandText = "select [HelpFileName], [HelpIndex] , [IsSystem] from [M_FwkHelpMap] where SubSystemVersion = @SubSystemVersion and HelpID = @HelpID and ControlID = @ControlID collate japanese_CI_AS"

            Dim prm As SqlParameter
            prm = cmd.Parameters.Add("@HelpID", SqlDbType.VarChar, 80)
            prm.Value = HelpID
            prm = cmd.Parameters.Add("@ControlID", SqlDbType.VarChar, 80)
            prm.Value = ControlID
            prm = cmd.Parameters.Add("@SubSystemVersion", SqlDbType.Int)
            prm.Value = UserContext.SubSystemVersion

            con.Open()

            Dim hd As New Framework.Data.HelpData

            Dim reader As SqlDataReader
            Try
                reader = cmd.ExecuteReader

                ' Only the first matching row is used: its file name and index are trimmed into
                ' HelpNamespace and Helpcontext, and a DBNull becomes an empty string through
                ' Convert.ToString. If no row matches, the loop never runs and the function ends
                ' without a Return, so the caller receives Nothing. The Finally blocks still close
                ' the reader and dispose the command and connection on every path.
                While reader.Read
                    Dim o As Object

                    o = reader(0)
                    hd.HelpNamespace = Convert.ToString(o).Trim

                    o = reader(1)
                    hd.Helpcontext = Convert.ToString(o).Trim

                    Return hd

                End While
            Catch ex As SqlException
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            Finally
                If Not reader Is Nothing Then reader.Close()
            End Try
        Catch ex As SqlException
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If Not cmd Is Nothing Then cmd.Dispose()
            If Not con Is Nothing Then con.Dispose()
        End Try
    End Function
End Class
