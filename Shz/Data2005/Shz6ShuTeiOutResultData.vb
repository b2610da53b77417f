Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 6種帳票出力のデータ。Shz6ShuTeiOutResultDac が読む DAC ごとに型付きデータセットを 1 つずつ持ち、
''' TypeDataSetId で引ける。CreateInstance を呼ぶまでは各データセットは Nothing。
''' </summary>
<ClassVersion("11.1.0")> _
Public Class Shz6ShuTeiOutResultData
    Inherits ResultData

    ''' <summary>
    ''' Each property holds one typed dataset and has a public setter, so a caller may replace it or
    ''' set it to Nothing at any time. FindDataSet, GetAllDataSet and Dispose read the current value
    ''' on every call and do not assume CreateInstance has run. A new dataset has to be added here
    ''' and, in the same way, to CreateInstance, FindDataSet, GetAllDataSet and Dispose; any method
    ''' where it is left out will ignore it.
    ''' </summary>
    Public Property ShzKomonsakiInfo As ShzKomonsakiInfoData
    ''' <summary>
    ''' The property name ends in Info while its type does not. FindDataSet maps
    ''' ShzKomonsakiKeiriTantoshaData.TypeDataSetId to this property, so the lookup key comes from
    ''' the type and not from the property name.
    ''' </summary>
    Public Property ShzKomonsakiKeiriTantoshaInfo As ShzKomonsakiKeiriTantoshaData
    Public Property ShzBase As ShzBaseData
    Public Property ShzKanpuMeisaisho As ShzKanpuMeisaishoData
    Public Property ShzKanpuShisan As ShzKanpuShisanData
    Public Property ShzKanpuShiireKingaku As ShzKanpuShiireKingakuData
    Public Property ShzKanpuYushutsu As ShzKanpuYushutsuData
    Public Property Shz8perFhyo1Ippan As Shz8perFhyo1IppanData
    Public Property Shz8perFhyo2Ippan As Shz8perFhyo2IppanData
    ''' <summary>
    ''' The property name drops the underscore that the type keeps (Shz8perFhyo2_2IppanData).
    ''' Shz8perFhyo52Kani and Shz6ShuFhyo52Kani do the same with their 5_2 types, so a search by
    ''' type name will not find these three properties.
    ''' </summary>
    Public Property Shz8perFhyo22Ippan As Shz8perFhyo2_2IppanData
    Public Property Shz8perFhyo4Kani As Shz8perFhyo4KaniData
    Public Property Shz8perFhyo5Kani As Shz8perFhyo5KaniData
    Public Property Shz8perFhyo52Kani As Shz8perFhyo5_2KaniData
    Public Property Shz8perShinkokushoIppan As Shz8perShinkokushoIppanData
    Public Property Shz8perShinkokushoKani As Shz8perShinkokushoKaniData
    Public Property Shz8perJigyoKazei As Shz8perJigyoKazeiData
    Public Property Shz8perNogyoKazei As Shz8perNogyoKazeiData
    Public Property Shz8perFudosanKazei As Shz8perFudosanKazeiData
    Public Property Shz8perKazeiUriage As Shz8perKazeiUriageData
    Public Property Shz8perKazeiShiire As Shz8perKazeiShiireData
    ''' <summary>
    ''' These three Shz6Shu datasets sit beside the Shz8per ones of the same kind as separate types
    ''' with their own TypeDataSetId constants. Each is therefore looked up, merged and disposed on
    ''' its own.
    ''' </summary>
    Public Property Shz6ShuFhyo5Kani As Shz6ShuFhyo5KaniData
    Public Property Shz6ShuFhyo52Kani As Shz6ShuFhyo5_2KaniData
    Public Property Shz6ShuShinkokushoKani As Shz6ShuShinkokushoKaniData
    ''' <summary>
    ''' The ShzV272 group covers the same five kinds of data as the Shz8per group above (JigyoKazei,
    ''' NogyoKazei, FudosanKazei, KazeiUriage, KazeiShiire), but through distinct types and
    ''' TypeDataSetId constants. A lookup for one group never returns a dataset of the other.
    ''' </summary>
    Public Property ShzV272JigyoKazei As ShzV272JigyoKazeiData
    Public Property ShzV272NogyoKazei As ShzV272NogyoKazeiData
    Public Property ShzV272FudosanKazei As ShzV272FudosanKazeiData
    Public Property ShzV272KazeiUriage As ShzV272KazeiUriageData
    Public Property ShzV272KazeiShiire As ShzV272KazeiShiireData

    ''' <summary>
    ''' すべてのデータセットを新しい空のインスタンスにする。
    ''' </summary>
    Public Sub CreateInstance()
        ' Assigns a new instance to every property in turn, including properties that already hold
        ' one; whatever they held before can no longer be reached through this object once this
        ' returns. Each new dataset starts with its schema and no rows. For Shz8perFhyo1IppanData
        ' that means one empty table, T_Shz8perFhyo1Ippan, with its 91 columns and its key
        ' constraint.
        Me.ShzKomonsakiInfo = New ShzKomonsakiInfoData
        Me.ShzKomonsakiKeiriTantoshaInfo = New ShzKomonsakiKeiriTantoshaData
        Me.ShzBase = New ShzBaseData
        Me.ShzKanpuMeisaisho = New ShzKanpuMeisaishoData
        Me.ShzKanpuShisan = New ShzKanpuShisanData
        Me.ShzKanpuShiireKingaku = New ShzKanpuShiireKingakuData
        Me.ShzKanpuYushutsu = New ShzKanpuYushutsuData
        Me.Shz8perFhyo1Ippan = New Shz8perFhyo1IppanData
        Me.Shz8perFhyo2Ippan = New Shz8perFhyo2IppanData
        Me.Shz8perFhyo22Ippan = New Shz8perFhyo2_2IppanData
        Me.Shz8perFhyo4Kani = New Shz8perFhyo4KaniData
        Me.Shz8perFhyo5Kani = New Shz8perFhyo5KaniData
        Me.Shz8perFhyo52Kani = New Shz8perFhyo5_2KaniData
        Me.Shz8perShinkokushoIppan = New Shz8perShinkokushoIppanData
        Me.Shz8perShinkokushoKani = New Shz8perShinkokushoKaniData
        Me.Shz8perJigyoKazei = New Shz8perJigyoKazeiData
        Me.Shz8perNogyoKazei = New Shz8perNogyoKazeiData
        Me.Shz8perFudosanKazei = New Shz8perFudosanKazeiData
        Me.Shz8perKazeiUriage = New Shz8perKazeiUriageData
        Me.Shz8perKazeiShiire = New Shz8perKazeiShiireData
        Me.Shz6ShuFhyo5Kani = New Shz6ShuFhyo5KaniData
        Me.Shz6ShuFhyo52Kani = New Shz6ShuFhyo5_2KaniData
        Me.Shz6ShuShinkokushoKani = New Shz6ShuShinkokushoKaniData
        Me.ShzV272JigyoKazei = New ShzV272JigyoKazeiData
        Me.ShzV272NogyoKazei = New ShzV272NogyoKazeiData
        Me.ShzV272FudosanKazei = New ShzV272FudosanKazeiData
        Me.ShzV272KazeiUriage = New ShzV272KazeiUriageData
        Me.ShzV272KazeiShiire = New ShzV272KazeiShiireData
    End Sub

    ''' <summary>
    ''' TypeDataSetId に対応するデータセットを返す。該当しなければ Nothing。
    ''' </summary>
    Public Overrides Function FindDataSet(ByVal typeDataSetId As String) As DataSet
        ' Compares the id with each type's TypeDataSetId constant in the order written and returns
        ' the property of the first match. For example, Shz8perFhyo1IppanData.TypeDataSetId is the
        ' string Shz8perFhyo1IppanData, so that string returns Shz8perFhyo1Ippan. A matched
        ' property that was never set also yields Nothing, so a Nothing result does not
        ' distinguish an unknown id from a dataset that has not been created.
        Select Case typeDataSetId
            Case ShzKomonsakiInfoData.TypeDataSetId
                Return Me.ShzKomonsakiInfo
            Case ShzKomonsakiKeiriTantoshaData.TypeDataSetId
                Return Me.ShzKomonsakiKeiriTantoshaInfo
            Case ShzBaseData.TypeDataSetId
                Return Me.ShzBase
            Case ShzKanpuMeisaishoData.TypeDataSetId
                Return Me.ShzKanpuMeisaisho
            Case ShzKanpuShisanData.TypeDataSetId
                Return Me.ShzKanpuShisan
            Case ShzKanpuShiireKingakuData.TypeDataSetId
                Return Me.ShzKanpuShiireKingaku
            Case ShzKanpuYushutsuData.TypeDataSetId
                Return Me.ShzKanpuYushutsu
            Case Shz8perFhyo1IppanData.TypeDataSetId
                Return Me.Shz8perFhyo1Ippan
            Case Shz8perFhyo2IppanData.TypeDataSetId
                Return Me.Shz8perFhyo2Ippan
            Case Shz8perFhyo2_2IppanData.TypeDataSetId
                Return Me.Shz8perFhyo22Ippan
            Case Shz8perFhyo4KaniData.TypeDataSetId
                Return Me.Shz8perFhyo4Kani
            Case Shz8perFhyo5KaniData.TypeDataSetId
                Return Me.Shz8perFhyo5Kani
            Case Shz8perFhyo5_2KaniData.TypeDataSetId
                Return Me.Shz8perFhyo52Kani
            Case Shz8perShinkokushoIppanData.TypeDataSetId
                Return Me.Shz8perShinkokushoIppan
            Case Shz8perShinkokushoKaniData.TypeDataSetId
                Return Me.Shz8perShinkokushoKani
            Case Shz8perJigyoKazeiData.TypeDataSetId
                Return Me.Shz8perJigyoKazei
            Case Shz8perNogyoKazeiData.TypeDataSetId
                Return Me.Shz8perNogyoKazei
            Case Shz8perFudosanKazeiData.TypeDataSetId
                Return Me.Shz8perFudosanKazei
            Case Shz8perKazeiUriageData.TypeDataSetId
                Return Me.Shz8perKazeiUriage
            Case Shz8perKazeiShiireData.TypeDataSetId
                Return Me.Shz8perKazeiShiire
            Case Shz6ShuFhyo5KaniData.TypeDataSetId
                Return Me.Shz6ShuFhyo5Kani
            Case Shz6ShuFhyo5_2KaniData.TypeDataSetId
                Return Me.Shz6ShuFhyo52Kani
            Case Shz6ShuShinkokushoKaniData.TypeDataSetId
                Return Me.Shz6ShuShinkokushoKani
            Case ShzV272JigyoKazeiData.TypeDataSetId
                Return Me.ShzV272JigyoKazei
            Case ShzV272NogyoKazeiData.TypeDataSetId
                Return Me.ShzV272NogyoKazei
            Case ShzV272FudosanKazeiData.TypeDataSetId
                Return Me.ShzV272FudosanKazei
            Case ShzV272KazeiUriageData.TypeDataSetId
                Return Me.ShzV272KazeiUriage
            Case ShzV272KazeiShiireData.TypeDataSetId
                Return Me.ShzV272KazeiShiire
            ' An id that matches none of the constants above ends here and returns Nothing instead
            ' of raising an exception.
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' 保持しているデータセットをすべてマージした DataSet を返す。
    ''' </summary>
    Public Overrides Function GetAllDataSet() As DataSet
        ' Builds a fresh untyped DataSet on every call. The caller owns the result, changes made
        ' to it do not flow back into the typed datasets, and Dispose on this object leaves it
        ' untouched.
        Dim dataSet As New DataSet
        ' Each Merge copies the source's tables, schema and rows into the result, and unset
        ' properties are skipped, so before CreateInstance the result is an empty DataSet. Tables
        ' are matched by name. If two sources held a table with the same name, their rows would
        ' end up in one table, and where a primary key matched, the later merge would overwrite
        ' the earlier row's values.
        If Me.ShzKomonsakiInfo IsNot Nothing Then dataSet.Merge(Me.ShzKomonsakiInfo)
        If Me.ShzKomonsakiKeiriTantoshaInfo IsNot Nothing Then dataSet.Merge(Me.ShzKomonsakiKeiriTantoshaInfo)
        If Me.ShzBase IsNot Nothing Then dataSet.Merge(Me.ShzBase)
        If Me.ShzKanpuMeisaisho IsNot Nothing Then dataSet.Merge(Me.ShzKanpuMeisaisho)
        If Me.ShzKanpuShisan IsNot Nothing Then dataSet.Merge(Me.ShzKanpuShisan)
        If Me.ShzKanpuShiireKingaku IsNot Nothing Then dataSet.Merge(Me.ShzKanpuShiireKingaku)
        If Me.ShzKanpuYushutsu IsNot Nothing Then dataSet.Merge(Me.ShzKanpuYushutsu)
        If Me.Shz8perFhyo1Ippan IsNot Nothing Then dataSet.Merge(Me.Shz8perFhyo1Ippan)
        If Me.Shz8perFhyo2Ippan IsNot Nothing Then dataSet.Merge(Me.Shz8perFhyo2Ippan)
        If Me.Shz8perFhyo22Ippan IsNot Nothing Then dataSet.Merge(Me.Shz8perFhyo22Ippan)
        If Me.Shz8perFhyo4Kani IsNot Nothing Then dataSet.Merge(Me.Shz8perFhyo4Kani)
        If Me.Shz8perFhyo5Kani IsNot Nothing Then dataSet.Merge(Me.Shz8perFhyo5Kani)
        If Me.Shz8perFhyo52Kani IsNot Nothing Then dataSet.Merge(Me.Shz8perFhyo52Kani)
        If Me.Shz8perShinkokushoIppan IsNot Nothing Then dataSet.Merge(Me.Shz8perShinkokushoIppan)
        If Me.Shz8perShinkokushoKani IsNot Nothing Then dataSet.Merge(Me.Shz8perShinkokushoKani)
        If Me.Shz8perJigyoKazei IsNot Nothing Then dataSet.Merge(Me.Shz8perJigyoKazei)
        If Me.Shz8perNogyoKazei IsNot Nothing Then dataSet.Merge(Me.Shz8perNogyoKazei)
        If Me.Shz8perFudosanKazei IsNot Nothing Then dataSet.Merge(Me.Shz8perFudosanKazei)
        If Me.Shz8perKazeiUriage IsNot Nothing Then dataSet.Merge(Me.Shz8perKazeiUriage)
        If Me.Shz8perKazeiShiire IsNot Nothing Then dataSet.Merge(Me.Shz8perKazeiShiire)
        If Me.Shz6ShuFhyo5Kani IsNot Nothing Then dataSet.Merge(Me.Shz6ShuFhyo5Kani)
        If Me.Shz6ShuFhyo52Kani IsNot Nothing Then dataSet.Merge(Me.Shz6ShuFhyo52Kani)
        If Me.Shz6ShuShinkokushoKani IsNot Nothing Then dataSet.Merge(Me.Shz6ShuShinkokushoKani)
        If Me.ShzV272JigyoKazei IsNot Nothing Then dataSet.Merge(Me.ShzV272JigyoKazei)
        If Me.ShzV272NogyoKazei IsNot Nothing Then dataSet.Merge(Me.ShzV272NogyoKazei)
        If Me.ShzV272FudosanKazei IsNot Nothing Then dataSet.Merge(Me.ShzV272FudosanKazei)
        If Me.ShzV272KazeiUriage IsNot Nothing Then dataSet.Merge(Me.ShzV272KazeiUriage)
        If Me.ShzV272KazeiShiire IsNot Nothing Then dataSet.Merge(Me.ShzV272KazeiShiire)
        ' The order of the Merge calls above decides two things: which source wins when keys
        ' clash, and the order of the tables in the returned DataSet.
        Return dataSet
    End Function

    ''' <summary>
    ''' Disposes each dataset that is set, in the same order as the properties. The properties keep
    ''' their references afterwards, so FindDataSet still hands out the disposed instances until
    ''' CreateInstance replaces them with new ones.
    ''' </summary>
    Public Overrides Sub Dispose()
        ' The null check lets Dispose run before CreateInstance, or after a caller has set a
        ' property to Nothing, without a NullReferenceException.
        If Me.ShzKomonsakiInfo IsNot Nothing Then Me.ShzKomonsakiInfo.Dispose()
        If Me.ShzKomonsakiKeiriTantoshaInfo IsNot Nothing Then Me.ShzKomonsakiKeiriTantoshaInfo.Dispose()
        If Me.ShzBase IsNot Nothing Then Me.ShzBase.Dispose()
        If Me.ShzKanpuMeisaisho IsNot Nothing Then Me.ShzKanpuMeisaisho.Dispose()
        If Me.ShzKanpuShisan IsNot Nothing Then Me.ShzKanpuShisan.Dispose()
        If Me.ShzKanpuShiireKingaku IsNot Nothing Then Me.ShzKanpuShiireKingaku.Dispose()
        If Me.ShzKanpuYushutsu IsNot Nothing Then Me.ShzKanpuYushutsu.Dispose()
        If Me.Shz8perFhyo1Ippan IsNot Nothing Then Me.Shz8perFhyo1Ippan.Dispose()
        If Me.Shz8perFhyo2Ippan IsNot Nothing Then Me.Shz8perFhyo2Ippan.Dispose()
        If Me.Shz8perFhyo22Ippan IsNot Nothing Then Me.Shz8perFhyo22Ippan.Dispose()
        If Me.Shz8perFhyo4Kani IsNot Nothing Then Me.Shz8perFhyo4Kani.Dispose()
        If Me.Shz8perFhyo5Kani IsNot Nothing Then Me.Shz8perFhyo5Kani.Dispose()
        If Me.Shz8perFhyo52Kani IsNot Nothing Then Me.Shz8perFhyo52Kani.Dispose()
        If Me.Shz8perShinkokushoIppan IsNot Nothing Then Me.Shz8perShinkokushoIppan.Dispose()
        If Me.Shz8perShinkokushoKani IsNot Nothing Then Me.Shz8perShinkokushoKani.Dispose()
        If Me.Shz8perJigyoKazei IsNot Nothing Then Me.Shz8perJigyoKazei.Dispose()
        If Me.Shz8perNogyoKazei IsNot Nothing Then Me.Shz8perNogyoKazei.Dispose()
        If Me.Shz8perFudosanKazei IsNot Nothing Then Me.Shz8perFudosanKazei.Dispose()
        If Me.Shz8perKazeiUriage IsNot Nothing Then Me.Shz8perKazeiUriage.Dispose()
        If Me.Shz8perKazeiShiire IsNot Nothing Then Me.Shz8perKazeiShiire.Dispose()
        If Me.Shz6ShuFhyo5Kani IsNot Nothing Then Me.Shz6ShuFhyo5Kani.Dispose()
        If Me.Shz6ShuFhyo52Kani IsNot Nothing Then Me.Shz6ShuFhyo52Kani.Dispose()
        If Me.Shz6ShuShinkokushoKani IsNot Nothing Then Me.Shz6ShuShinkokushoKani.Dispose()
        If Me.ShzV272JigyoKazei IsNot Nothing Then Me.ShzV272JigyoKazei.Dispose()
        If Me.ShzV272NogyoKazei IsNot Nothing Then Me.ShzV272NogyoKazei.Dispose()
        If Me.ShzV272FudosanKazei IsNot Nothing Then Me.ShzV272FudosanKazei.Dispose()
        If Me.ShzV272KazeiUriage IsNot Nothing Then Me.ShzV272KazeiUriage.Dispose()
        If Me.ShzV272KazeiShiire IsNot Nothing Then Me.ShzV272KazeiShiire.Dispose()
    End Sub

End Class
