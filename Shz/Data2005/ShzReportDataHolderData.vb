' Converts raw database cell values into Boolean, String, Decimal and Integer with null-safe
' defaults, and defines a result holder for report data. The ShzNullReplace helpers are shared and
' keep no state; each maps Nothing and DBNull to a fixed default (False, an empty string or zero)
' before converting. ShzReportDataHolderData extends ResultData with a date kept as Object next to
' separate string parts, a print flag and two auto-properties with initial values. The holder
' converts nothing itself: setting the date does not fill the string parts, so callers set each
' one.
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ShzNullReplace
    ''' <summary>
    ''' 対象がnullまたはDbNullの場合に偽を返し、それ以外はBooleanに変換して返す
    ''' </summary>
    ''' <param name="value">対象のオブジェクト</param>
    ''' <returns></returns>
    Public Shared Function NBool(ByVal value As Object) As Boolean
        ' Nothing is checked first so IsDBNull and Convert only see a real object;
        ' Convert.ToBoolean turns nonzero numbers into True and reads "True"/"False" in any case,
        ' while other strings throw FormatException.
        If IsNothing(value) Then
            Return False
        End If
        If IsDBNull(value) Then
            Return False
        End If

        Return Convert.ToBoolean(value)
    End Function

    Public Shared Function NStr(ByVal ItemData As Object, Optional ByVal isNull As Boolean = False) As String
        '****************************************************
        '機能説明： データベースから取得した値を文字列に変換する
        '   引　数： [In]     ItemData As Object セル値
        '            [In,Opt] isNull As Boolean 初期表示時の空文字とする場合（True）  
        '　戻り値：
        '　機能詳細：NULLや未定義の場合に空文字
        '****************************************************
        If isNull = True Then Return ""

        If (ItemData Is Nothing) OrElse (ItemData Is DBNull.Value) Then
            Return ""
        End If

        Return CStr(ItemData)

    End Function

    Public Shared Function NDec(ByVal ItemData As Object, Optional ByVal isNull As Boolean = False) As Decimal
        '****************************************************
        '機能説明： データベースから取得した値をdecimal型に変換する
        '　引　数： [In]     ItemData As Object セル値
        '　　　　　 [In,Opt] isNull As Boolean 初期表示時の空文字とする場合（True）  
        '　戻り値：
        '　機能詳細：NULLや未定義の場合に0
        '****************************************************
        If isNull = True Then Return 0

        ' OrElse stops ItemData.ToString from running on Nothing; an empty string counts as zero
        ' here because CDec("") would throw.
        If (ItemData Is Nothing) OrElse (ItemData Is DBNull.Value) _
             OrElse (ItemData.ToString = "") Then
            Return 0
        End If

        ' CDec accepts numeric strings, so "12.5" gives 12.5; non-numeric text throws
        ' InvalidCastException.
        Return CDec(ItemData)

    End Function

    Public Shared Function NInt(ByVal ItemData As Object) As Integer
        '****************************************************
        '機能説明： データベースから取得した値をInteger型に変換する
        '　引　数： [In]     ItemData As Object セル値
        '　戻り値：
        '　機能詳細：NULLや未定義の場合に0
        '****************************************************
        If (ItemData Is Nothing) OrElse (ItemData Is DBNull.Value) Then
            Return 0
        Else
            ' Trim makes a whitespace-only value count as empty, and the trimmed text goes to
            ' CInt, so " 42 " gives 42; fractions round to even, so "2.5" gives 2 and "3.5" gives
            ' 4.
            If Trim(CStr(ItemData)) = "" Then
                Return 0
            Else
                Return CInt(Trim(CStr(ItemData)))
            End If
        End If

    End Function

End Class

Public Class ShzReportDataHolderData
    Inherits ResultData

    '申告期日
    Private m_TeishutsuDate As Object

    Private m_TeishutsuEra As String
    Private m_TeishutsuYear As String
    Private m_TeishutsuMonth As String
    Private m_TeishutsuDay As String

    '帳票印刷区分 TRUE:印刷する FALSE:印刷しない
    Private m_PrintKbn As Boolean = False

    Public Property TeishutsuDate() As Object
        Get
            Return m_TeishutsuDate
        End Get
        Set(ByVal value As Object)
            m_TeishutsuDate = value
        End Set
    End Property

    Public Property TeishutsuEra() As String
        Get
            Return m_TeishutsuEra
        End Get
        Set(ByVal value As String)
            m_TeishutsuEra = value
        End Set
    End Property

    Public Property TeishutsuYear() As String
        Get
            Return m_TeishutsuYear
        End Get
        Set(ByVal value As String)
            m_TeishutsuYear = value
        End Set
    End Property

    Public Property TeishutsuMonth() As String
        Get
            Return m_TeishutsuMonth
        End Get
        Set(ByVal value As String)
            m_TeishutsuMonth = value
        End Set
    End Property

    Public Property TeishutsuDay() As String
        Get
            Return m_TeishutsuDay
        End Get
        Set(ByVal value As String)
            m_TeishutsuDay = value
        End Set
    End Property

    Public Property PrintKbn() As Boolean
        Get
            Return m_PrintKbn
        End Get
        Set(ByVal value As Boolean)
            m_PrintKbn = value
        End Set
    End Property

    ''' <summary>
    ''' Starts as an empty string rather than Nothing, while NumberKbn below starts True.
    ''' </summary>
    Public Property MyNumber As String = ""

    Public Property NumberKbn As Boolean = True
End Class
