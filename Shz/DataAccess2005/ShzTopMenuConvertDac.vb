' Runs the top-menu data conversion scripts, one public method per target version, each doing the
' same steps with a different embedded SQL script. A method reads its script from the assembly's
' manifest resources as Shift-JIS text, binds the office ID and user ID from the user context as
' @JimushoID and @LastUpdateUserID, and executes it through ExecScalar on the connection and
' transaction the caller supplies. The methods never open, commit or roll back anything
' themselves, so the caller decides the transaction scope and the order in which versions are
' applied, and any failure comes back wrapped in an Exception whose message names the version.
Imports System.Text
Imports System.IO
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Public Class ShzTopMenuConvertDac
	Inherits DacBase

	''' <summary>
	''' 回送周知対応デフォルト表示の変換処理
	''' </summary>
	Public Sub ConvertTo24_0( _
	 ByVal userContext As UserContextData _
	 , ByVal con As SqlConnection _
	 , ByVal trans As SqlTransaction _
	 , ByVal dataVersion As Integer)
		Try
			' The name must match the embedded script's manifest resource name exactly, prefix
			' included; on a mismatch GetManifestResourceStream returns Nothing, the StreamReader
			' constructor then throws, and the catch reports it as a conversion failure.
			Using sr As New StreamReader( _
			 Me.GetType().Assembly.GetManifestResourceStream( _
			 "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvert.sql") _
			 , Encoding.GetEncoding("shift-jis"))

				' The whole script is read into one string and sent as a single command, so every
				' statement in the file runs as one batch.
				Dim sql As String = sr.ReadToEnd()
				' A fresh collection is built per call, so no parameter values carry over from one
				' conversion to the next.
				Dim paramList As ParameterCollection = New ParameterCollection
				paramList.Add("@JimushoID", userContext.JimushoID)
				' Read from userContext.User, so a context without a user fails here with a
				' NullReferenceException, which the catch wraps like any other error.
				paramList.Add("@LastUpdateUserID", userContext.User.UserID)
				' The scalar result is ignored; the script runs only for its changes, which stay
				' uncommitted until the caller commits trans.
				Me.ExecScalar(con, trans, sql, paramList, dataVersion)
			End Using
		Catch ex As Exception
			' Catching Exception, not just SqlException, means a missing resource, a decoding
			' error and a database error all surface with this one message, with the cause kept as
			' InnerException.
			Throw New Exception("トップメニューコンバート[24.0]の変換処理中にエラーが発生しました。", ex)
		Finally
		End Try
	End Sub

	''' <summary>
	''' 回送周知対応デフォルト表示の変換処理
	''' </summary>
	Public Sub ConvertTo26_0( _
	 ByVal userContext As UserContextData _
	 , ByVal con As SqlConnection _
	 , ByVal trans As SqlTransaction _
	 , ByVal dataVersion As Integer)
		' Same steps as ConvertTo24_0 with only the resource name and message changed; any change
		' to the shared steps has to be repeated in every ConvertTo method.
		Try
			' Unlike 24.0, whose script name has no version suffix, this one ends in Ver26.
			Using sr As New StreamReader( _
			 Me.GetType().Assembly.GetManifestResourceStream( _
			 "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvertVer26.sql") _
			 , Encoding.GetEncoding("shift-jis"))

				Dim sql As String = sr.ReadToEnd()
				Dim paramList As ParameterCollection = New ParameterCollection
				paramList.Add("@JimushoID", userContext.JimushoID)
				paramList.Add("@LastUpdateUserID", userContext.User.UserID)
				' Because con and trans belong to the caller, several versions can run in one
				' transaction and be rolled back together if a later one fails.
				Me.ExecScalar(con, trans, sql, paramList, dataVersion)
			End Using
		Catch ex As Exception
			Throw New Exception("トップメニューコンバート[26.0]の変換処理中にエラーが発生しました。", ex)
		Finally
		End Try
	End Sub

	''' <summary>
	'''  トップメニューコンバート[27.0]の変換処理を実施します。
	''' </summary>
	Public Sub ConvertTo27_0(ByVal userContext As UserContextData _
	 , ByVal con As SqlConnection _
	 , ByVal trans As SqlTransaction _
	 , ByVal dataVersion As Integer)
		Try
			' Here the suffix is Ver27; from 27.1 on, both version parts appear without the dot,
			' so 27.1 maps to Ver271 and 32.0 to Ver320.
			Using sr As New StreamReader( _
			 Me.GetType().Assembly.GetManifestResourceStream( _
			 "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvertVer27.sql") _
			 , Encoding.GetEncoding("shift-jis"))

				Dim sql As String = sr.ReadToEnd()
				Dim paramList As ParameterCollection = New ParameterCollection
				paramList.Add("@JimushoID", userContext.JimushoID)
				paramList.Add("@LastUpdateUserID", userContext.User.UserID)
				' The Using block disposes the reader, and with it the resource stream, even when
				' this call throws.
				Me.ExecScalar(con, trans, sql, paramList, dataVersion)
			End Using
		Catch ex As Exception
			Throw New Exception("トップメニューコンバート[27.0]の変換処理中にエラーが発生しました。", ex)
		Finally
		End Try
	End Sub


	''' <summary>
	'''  トップメニューコンバート[27.1]の変換処理を実施します。
	''' </summary>
	Public Sub ConvertTo27_1(ByVal userContext As UserContextData _
	 , ByVal con As SqlConnection _
	 , ByVal trans As SqlTransaction _
	 , ByVal dataVersion As Integer)
		Try
			Using sr As New StreamReader( _
			 Me.GetType().Assembly.GetManifestResourceStream( _
			 "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvertVer271.sql") _
			 , Encoding.GetEncoding("shift-jis"))

				Dim sql As String = sr.ReadToEnd()
				Dim paramList As ParameterCollection = New ParameterCollection
				' The script can rely only on these two parameters; anything else it needs has to
				' be read from the database inside the script.
				paramList.Add("@JimushoID", userContext.JimushoID)
				paramList.Add("@LastUpdateUserID", userContext.User.UserID)
				Me.ExecScalar(con, trans, sql, paramList, dataVersion)
			End Using
		Catch ex As Exception
			Throw New Exception("トップメニューコンバート[27.1]の変換処理中にエラーが発生しました。", ex)
		Finally
		End Try
	End Sub

	''' <summary>
	'''  トップメニューコンバート[27.2]の変換処理を実施します。
	''' </summary>
	Public Sub ConvertTo27_2(ByVal userContext As UserContextData _
	 , ByVal con As SqlConnection _
	 , ByVal trans As SqlTransaction _
	 , ByVal dataVersion As Integer)
		Try
			' Ver272 is the 27.2 script; the digits must match the embedded file name, since
			' nothing here checks that pairing.
			Using sr As New StreamReader( _
			 Me.GetType().Assembly.GetManifestResourceStream( _
			 "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvertVer272.sql") _
			 , Encoding.GetEncoding("shift-jis"))

				Dim sql As String = sr.ReadToEnd()
				Dim paramList As ParameterCollection = New ParameterCollection
				paramList.Add("@JimushoID", userContext.JimushoID)
				paramList.Add("@LastUpdateUserID", userContext.User.UserID)
				' dataVersion is handed to ExecScalar untouched; this class neither checks it nor
				' compares it with the method's own version.
				Me.ExecScalar(con, trans, sql, paramList, dataVersion)
			End Using
		Catch ex As Exception
			Throw New Exception("トップメニューコンバート[27.2]の変換処理中にエラーが発生しました。", ex)
		Finally
		End Try
	End Sub
	
    ''' <summary>
    ''' トップメニューコンバート[29.1]の変換処理を実施します。
    ''' </summary>
    Public Sub ConvertTo29_1(ByVal userContext As UserContextData _
     , ByVal con As SqlConnection _
     , ByVal trans As SqlTransaction _
     , ByVal dataVersion As Integer)
        Try
            ' Loads the 29.1 script from Ver291; this class has no method for any 28.x or 30.x
            ' version.
            Using sr As New StreamReader( _
             Me.GetType().Assembly.GetManifestResourceStream( _
             "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvertVer291.sql") _
             , Encoding.GetEncoding("shift-jis"))

                Dim sql As String = sr.ReadToEnd()
                Dim paramList As ParameterCollection = New ParameterCollection
                paramList.Add("@JimushoID", userContext.JimushoID)
                paramList.Add("@LastUpdateUserID", userContext.User.UserID)
                Me.ExecScalar(con, trans, sql, paramList, dataVersion)
            End Using
        Catch ex As Exception
            ' The version in each message is what tells failures apart in a log, as every method
            ' otherwise throws the same exception type.
            Throw New Exception("トップメニューコンバート[29.1]の変換処理中にエラーが発生しました。", ex)
        Finally
        End Try
    End Sub

    ''' <summary>
    '''  トップメニューコンバート[31.1]の変換処理を実施します。
    ''' </summary>
    Public Sub ConvertTo31_1(ByVal userContext As UserContextData _
     , ByVal con As SqlConnection _
     , ByVal trans As SqlTransaction _
     , ByVal dataVersion As Integer)
        Try
            ' 31.1 and 31.2 are separate steps with separate scripts, Ver311 and Ver312, so each
            ' must be called on its own.
            Using sr As New StreamReader( _
             Me.GetType().Assembly.GetManifestResourceStream( _
             "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvertVer311.sql") _
             , Encoding.GetEncoding("shift-jis"))

                Dim sql As String = sr.ReadToEnd()
                Dim paramList As ParameterCollection = New ParameterCollection
                paramList.Add("@JimushoID", userContext.JimushoID)
                paramList.Add("@LastUpdateUserID", userContext.User.UserID)
                Me.ExecScalar(con, trans, sql, paramList, dataVersion)
            End Using
        Catch ex As Exception
            Throw New Exception("トップメニューコンバート[31.1]の変換処理中にエラーが発生しました。", ex)
        Finally
        End Try
    End Sub

    ''' <summary>
    '''  トップメニューコンバート[31.2]の変換処理を実施します。
    ''' </summary>
    Public Sub ConvertTo31_2(ByVal userContext As UserContextData _
     , ByVal con As SqlConnection _
     , ByVal trans As SqlTransaction _
     , ByVal dataVersion As Integer)
        Try
            Using sr As New StreamReader( _
             Me.GetType().Assembly.GetManifestResourceStream( _
             "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvertVer312.sql") _
             , Encoding.GetEncoding("shift-jis"))

                Dim sql As String = sr.ReadToEnd()
                Dim paramList As ParameterCollection = New ParameterCollection
                paramList.Add("@JimushoID", userContext.JimushoID)
                paramList.Add("@LastUpdateUserID", userContext.User.UserID)
                Me.ExecScalar(con, trans, sql, paramList, dataVersion)
            End Using
        Catch ex As Exception
            Throw New Exception("トップメニューコンバート[31.2]の変換処理中にエラーが発生しました。", ex)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' トップメニューコンバート[32.0]の変換処理を実施します。
    ''' </summary>
    Public Sub ConvertTo32_0(ByVal userContext As UserContextData _
     , ByVal con As SqlConnection _
     , ByVal trans As SqlTransaction _
     , ByVal dataVersion As Integer)
        Try
            ' The 32.0 script follows the three-digit scheme, Ver320, with the trailing zero kept.
            Using sr As New StreamReader( _
             Me.GetType().Assembly.GetManifestResourceStream( _
             "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvertVer320.sql") _
             , Encoding.GetEncoding("shift-jis"))

                Dim sql As String = sr.ReadToEnd()
                Dim paramList As ParameterCollection = New ParameterCollection
                paramList.Add("@JimushoID", userContext.JimushoID)
                paramList.Add("@LastUpdateUserID", userContext.User.UserID)
                Me.ExecScalar(con, trans, sql, paramList, dataVersion)
            End Using
        Catch ex As Exception
            Throw New Exception("トップメニューコンバート[32.0]の変換処理中にエラーが発生しました。", ex)
        Finally
        End Try
    End Sub

    ''' <summary>
	''' トップメニューコンバート[33.1]の変換処理を実施します。
	''' </summary>
	Public Sub ConvertTo33_1(ByVal userContext As UserContextData _
	 , ByVal con As SqlConnection _
	 , ByVal trans As SqlTransaction _
	 , ByVal dataVersion As Integer)
		Try
			Using sr As New StreamReader( _
			 Me.GetType().Assembly.GetManifestResourceStream( _
			 "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvertVer331.sql") _
			 , Encoding.GetEncoding("shift-jis"))

				Dim sql As String = sr.ReadToEnd()
				Dim paramList As ParameterCollection = New ParameterCollection
				paramList.Add("@JimushoID", userContext.JimushoID)
				paramList.Add("@LastUpdateUserID", userContext.User.UserID)
				' Executes against whatever state earlier scripts left in the caller's
				' transaction, since all of them share con and trans.
				Me.ExecScalar(con, trans, sql, paramList, dataVersion)
			End Using
		Catch ex As Exception
			Throw New Exception("トップメニューコンバート[33.0]の変換処理中にエラーが発生しました。", ex)
		Finally
		End Try
	End Sub
  ''' <summary>
  ''' トップメニューコンバート[35.0]の変換処理を実施します。
  ''' </summary>
  Public Sub ConvertTo35_0(ByVal userContext As UserContextData _
 , ByVal con As SqlConnection _
 , ByVal trans As SqlTransaction _
 , ByVal dataVersion As Integer)
    Try
      ' 35.0 and 35.1 follow the same pattern, Ver350 and Ver351, each a self-contained step.
      Using sr As New StreamReader( _
       Me.GetType().Assembly.GetManifestResourceStream( _
       "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvertVer350.sql") _
       , Encoding.GetEncoding("shift-jis"))

        Dim sql As String = sr.ReadToEnd()
        Dim paramList As ParameterCollection = New ParameterCollection
        paramList.Add("@JimushoID", userContext.JimushoID)
        paramList.Add("@LastUpdateUserID", userContext.User.UserID)
        Me.ExecScalar(con, trans, sql, paramList, dataVersion)
      End Using
    Catch ex As Exception
      Throw New Exception("トップメニューコンバート[35.0]の変換処理中にエラーが発生しました。", ex)
    Finally
    End Try
  End Sub

  ''' <summary>
  ''' トップメニューコンバート[35.1]の変換処理を実施します。
  ''' </summary>
  Public Sub ConvertTo35_1(ByVal userContext As UserContextData _
 , ByVal con As SqlConnection _
 , ByVal trans As SqlTransaction _
 , ByVal dataVersion As Integer)
    Try
      Using sr As New StreamReader( _
       Me.GetType().Assembly.GetManifestResourceStream( _
       "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvertVer351.sql") _
       , Encoding.GetEncoding("shift-jis"))

        Dim sql As String = sr.ReadToEnd()
        Dim paramList As ParameterCollection = New ParameterCollection
        paramList.Add("@JimushoID", userContext.JimushoID)
        paramList.Add("@LastUpdateUserID", userContext.User.UserID)
        ' Any exception here leaves trans open and uncommitted; rolling it back is left to the
        ' caller.
        Me.ExecScalar(con, trans, sql, paramList, dataVersion)
      End Using
    Catch ex As Exception
      Throw New Exception("トップメニューコンバート[35.1]の変換処理中にエラーが発生しました。", ex)
    Finally
    End Try
  End Sub

  ''' <summary>
  ''' トップメニューコンバート[36.0]の変換処理を実施します。
  ''' </summary>
  Public Sub ConvertTo36_0(ByVal userContext As UserContextData _
    , ByVal con As SqlConnection _
    , ByVal trans As SqlTransaction _
    , ByVal dataVersion As Integer)
    Try
      ' Loads Ver360 for 36.0; there is no 37.x method, so the next method after this one is 38.0.
      Using sr As New StreamReader( _
       Me.GetType().Assembly.GetManifestResourceStream( _
       "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvertVer360.sql") _
       , Encoding.GetEncoding("shift-jis"))

        Dim sql As String = sr.ReadToEnd()
        Dim paramList As ParameterCollection = New ParameterCollection
        paramList.Add("@JimushoID", userContext.JimushoID)
        paramList.Add("@LastUpdateUserID", userContext.User.UserID)
        Me.ExecScalar(con, trans, sql, paramList, dataVersion)
      End Using
    Catch ex As Exception
      Throw New Exception("トップメニューコンバート[36.0]の変換処理中にエラーが発生しました。", ex)
    Finally
    End Try
  End Sub

  ''' <summary>
  ''' トップメニューコンバート[38.0]の変換処理を実施します。
  ''' </summary>
  Public Sub ConvertTo38_0(ByVal userContext As UserContextData _
    , ByVal con As SqlConnection _
    , ByVal trans As SqlTransaction _
    , ByVal dataVersion As Integer)
    Try
      ' Ver380 is the last script this class knows; adding a version means embedding a new .sql
      ' resource under the same prefix and copying one of these methods under the new name.
      Using sr As New StreamReader( _
       Me.GetType().Assembly.GetManifestResourceStream( _
       "Jalnorex.Ixvorio.Shz.DataAccess2005.ShzTopMenuConvertVer380.sql") _
       , Encoding.GetEncoding("shift-jis"))

        Dim sql As String = sr.ReadToEnd()
        Dim paramList As ParameterCollection = New ParameterCollection
        paramList.Add("@JimushoID", userContext.JimushoID)
        paramList.Add("@LastUpdateUserID", userContext.User.UserID)
        Me.ExecScalar(con, trans, sql, paramList, dataVersion)
      End Using
    Catch ex As Exception
      Throw New Exception("トップメニューコンバート[38.0]の変換処理中にエラーが発生しました。", ex)
    Finally
    End Try
  End Sub

End Class
