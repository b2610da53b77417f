''' <summary>
''' 印字項目設定（帳票編集クラス・項目ごとに印字するか）を読む。
''' </summary>
Public Interface IPrintItemSettingResultData

    ''' <summary>
    ''' 項目を印字するか。設定が無い項目は印字する。
    ''' </summary>
    Function GetPrintUmu(ByVal className As String, ByVal itemName As String, ByVal isTeishutsu As Boolean) As Boolean

End Interface

''' <summary>
''' 印字項目設定の取得結果。テーブル PrintItemSetting（ClassName, ItemName, PrintUmu, TeishutsuPrintUmu）を持つ。
''' </summary>
<Serializable()> _
Public Class PrintItemSettingResultData
    Implements IPrintItemSettingResultData

    ''' <summary>
    ''' Assigned only in the constructor. PrintUmu scans it on every call.
    ''' </summary>
    Private ReadOnly m_Setting As DataTable

    ''' <summary>
    ''' Keeps a reference to the caller's table, so rows the caller changes later are seen by
    ''' PrintUmu.
    ''' </summary>
    Public Sub New(ByVal setting As DataTable)
        m_Setting = setting
    End Sub

    ''' <summary>印字項目設定</summary>
    Public ReadOnly Property Setting() As DataTable
        Get
            Return m_Setting
        End Get
    End Property

    ''' <summary>
    ''' 項目を印字するか（isTeishutsu のときは提出用の設定）。設定が無い項目は印字する。
    ''' </summary>
    Public Function PrintUmu(ByVal className As String, ByVal itemName As String, ByVal isTeishutsu As Boolean) As Boolean
        ' Linear scan on every call. The first row matching both names wins, so any later
        ' duplicate row is never read.
        For Each row As DataRow In m_Setting.Rows
            ' Both names are compared ordinally, ignoring case, so "Item1" and "ITEM1" match the
            ' same row.
            If String.Equals(CStr(row("ClassName")), className, StringComparison.OrdinalIgnoreCase) AndAlso _
               String.Equals(CStr(row("ItemName")), itemName, StringComparison.OrdinalIgnoreCase) Then
                ' Reads TeishutsuPrintUmu for submission output and PrintUmu otherwise, and
                ' converts the value with NullReplace.NBool.
                Return NullReplace.NBool(row(If(isTeishutsu, "TeishutsuPrintUmu", "PrintUmu")))
            End If
        Next
        ' When no row matches, the item prints.
        Return True
    End Function

    ''' <summary>
    ''' Interface entry point; it only forwards to PrintUmu, so both always give the same answer.
    ''' </summary>
    Public Function GetPrintUmu(ByVal className As String, ByVal itemName As String, ByVal isTeishutsu As Boolean) As Boolean Implements IPrintItemSettingResultData.GetPrintUmu
        Return PrintUmu(className, itemName, isTeishutsu)
    End Function

End Class
