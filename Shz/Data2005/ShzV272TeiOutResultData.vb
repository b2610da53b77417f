' Holds 26 typed data-set instances as public properties and creates an empty instance of each in
' the constructor. FindDataSet returns one of these instances, chosen by a type-name string.
' GetAllDataSet copies all of them into one new DataSet, and Dispose releases each one that is not
' Nothing. The same 26 members appear in the same order in the constructor, the lookup, the merge
' and the disposal. A member added to the class must therefore be added in all four places, or it
' will be missing from construction, lookup, merge or cleanup. The setters are public, so callers
' can replace or clear any instance between these calls.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("11.1.0")> _
Public Class ShzV272TeiOutResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

    ''' <summary>
    ''' Each property starts as Nothing from its initializer, but the constructor then assigns a new
    ''' instance, so a freshly built object has all 26 filled. Only a caller using a public setter
    ''' can make one Nothing again.
    ''' </summary>
    Public Property ShzKomonsakiInfo As ShzKomonsakiInfoData = Nothing
    Public Property ShzKomonsakiKeiriTantosha As ShzKomonsakiKeiriTantoshaData = Nothing
    Public Property ShzBase As ShzBaseData = Nothing
    Public Property ShzKanpuMeisaisho As ShzKanpuMeisaishoData = Nothing
    Public Property ShzKanpuShisan As ShzKanpuShisanData = Nothing
    Public Property ShzKanpuShiireKingaku As ShzKanpuShiireKingakuData = Nothing
    Public Property ShzKanpuYushutsu As ShzKanpuYushutsuData = Nothing
    Public Property Shz8perFhyo4Kani As Shz8perFhyo4KaniData = Nothing
    Public Property Shz8perJigyoKazei As Shz8perJigyoKazeiData = Nothing
    Public Property Shz8perNogyoKazei As Shz8perNogyoKazeiData = Nothing
    Public Property Shz8perFudosanKazei As Shz8perFudosanKazeiData = Nothing
    Public Property Shz8perKazeiUriage As Shz8perKazeiUriageData = Nothing
    Public Property Shz8perKazeiShiire As Shz8perKazeiShiireData = Nothing
    Public Property Shz6ShuFhyo5Kani As Shz6ShuFhyo5KaniData = Nothing
    Public Property Shz6ShuFhyo52Kani As Shz6ShuFhyo5_2KaniData = Nothing
    Public Property Shz6ShuShinkokushoKani As Shz6ShuShinkokushoKaniData = Nothing
    Public Property ShzV272Fhyo1Ippan As ShzV272Fhyo1IppanData = Nothing
    Public Property ShzV272Fhyo2Ippan As ShzV272Fhyo2IppanData = Nothing
    Public Property ShzV272Fhyo22Ippan As ShzV272Fhyo2_2IppanData = Nothing
    Public Property ShzV272ShinkokushoIppan As ShzV272ShinkokushoIppanData = Nothing
    Public Property ShzV272TokuKazeiShiire As ShzV272TokuKazeiShiireData = Nothing
    Public Property ShzV272JigyoKazei As ShzV272JigyoKazeiData = Nothing
    Public Property ShzV272NogyoKazei As ShzV272NogyoKazeiData = Nothing
    Public Property ShzV272FudosanKazei As ShzV272FudosanKazeiData = Nothing
    Public Property ShzV272KazeiUriage As ShzV272KazeiUriageData = Nothing
    Public Property ShzV272KazeiShiire As ShzV272KazeiShiireData = Nothing

    ''' <summary>
    ''' These assignments run after the property initializers and replace their Nothing values.
    ''' </summary>
    Public Sub New()
        ShzKomonsakiInfo = New ShzKomonsakiInfoData
        ShzKomonsakiKeiriTantosha = New ShzKomonsakiKeiriTantoshaData
        ShzBase = New ShzBaseData
        ShzKanpuMeisaisho = New ShzKanpuMeisaishoData
        ShzKanpuShisan = New ShzKanpuShisanData
        ShzKanpuShiireKingaku = New ShzKanpuShiireKingakuData
        ShzKanpuYushutsu = New ShzKanpuYushutsuData
        Shz8perFhyo4Kani = New Shz8perFhyo4KaniData
        Shz8perJigyoKazei = New Shz8perJigyoKazeiData
        Shz8perNogyoKazei = New Shz8perNogyoKazeiData
        Shz8perFudosanKazei = New Shz8perFudosanKazeiData
        Shz8perKazeiUriage = New Shz8perKazeiUriageData
        Shz8perKazeiShiire = New Shz8perKazeiShiireData
        Shz6ShuFhyo5Kani = New Shz6ShuFhyo5KaniData
        Shz6ShuFhyo52Kani = New Shz6ShuFhyo5_2KaniData
        Shz6ShuShinkokushoKani = New Shz6ShuShinkokushoKaniData
        ShzV272Fhyo1Ippan = New ShzV272Fhyo1IppanData
        ShzV272Fhyo2Ippan = New ShzV272Fhyo2IppanData
        ShzV272Fhyo22Ippan = New ShzV272Fhyo2_2IppanData
        ShzV272ShinkokushoIppan = New ShzV272ShinkokushoIppanData
        ShzV272TokuKazeiShiire = New ShzV272TokuKazeiShiireData
        ShzV272JigyoKazei = New ShzV272JigyoKazeiData
        ShzV272NogyoKazei = New ShzV272NogyoKazeiData
        ShzV272FudosanKazei = New ShzV272FudosanKazeiData
        ShzV272KazeiUriage = New ShzV272KazeiUriageData
        ShzV272KazeiShiire = New ShzV272KazeiShiireData
    End Sub

    ''' <summary>
    ''' 指定されたデータセットの型を探して返す
    ''' </summary>
    ''' <param name="typeDataSetId"></param>
    ''' <returns></returns>
    Public Function FindDataSet(ByVal typeDataSetId As String) As DataSet

        ' Each Case compares the whole id against one data type name and returns on the first
        ' match. At most one Case can match, because the 26 names differ.
        Select Case typeDataSetId
            Case "ShzKomonsakiInfoData"
                ' The property's own instance is returned, not a copy, so changes made through the
                ' result show up in this object and in later GetAllDataSet calls.
                Return Me.ShzKomonsakiInfo
            Case "ShzKomonsakiKeiriTantoshaData"
                Return Me.ShzKomonsakiKeiriTantosha
            Case "ShzBaseData"
                Return Me.ShzBase
            Case "ShzKanpuMeisaishoData"
                Return Me.ShzKanpuMeisaisho
            Case "ShzKanpuShisanData"
                Return Me.ShzKanpuShisan
            Case "ShzKanpuShiireKingakuData"
                Return Me.ShzKanpuShiireKingaku
            Case "ShzKanpuYushutsuData"
                Return Me.ShzKanpuYushutsu
            Case "Shz8perFhyo4KaniData"
                Return Me.Shz8perFhyo4Kani
            Case "Shz8perJigyoKazeiData"
                Return Me.Shz8perJigyoKazei
            Case "Shz8perNogyoKazeiData"
                Return Me.Shz8perNogyoKazei
            Case "Shz8perFudosanKazeiData"
                Return Me.Shz8perFudosanKazei
            Case "Shz8perKazeiUriageData"
                Return Me.Shz8perKazeiUriage
            Case "Shz8perKazeiShiireData"
                Return Me.Shz8perKazeiShiire
            Case "Shz6ShuFhyo5KaniData"
                Return Me.Shz6ShuFhyo5Kani
            ' The key is the type name, so it keeps the underscore that the property name
            ' Shz6ShuFhyo52Kani drops; passing the property name instead returns Nothing.
            Case "Shz6ShuFhyo5_2KaniData"
                Return Me.Shz6ShuFhyo52Kani
            Case "Shz6ShuShinkokushoKaniData"
                Return Me.Shz6ShuShinkokushoKani
            Case "ShzV272Fhyo1IppanData"
                Return Me.ShzV272Fhyo1Ippan
            Case "ShzV272Fhyo2IppanData"
                Return Me.ShzV272Fhyo2Ippan
            ' As above, the key "ShzV272Fhyo2_2IppanData" differs from the property name
            ' ShzV272Fhyo22Ippan.
            Case "ShzV272Fhyo2_2IppanData"
                Return Me.ShzV272Fhyo22Ippan
            Case "ShzV272ShinkokushoIppanData"
                Return Me.ShzV272ShinkokushoIppan
            Case "ShzV272TokuKazeiShiireData"
                Return Me.ShzV272TokuKazeiShiire
            Case "ShzV272JigyoKazeiData"
                Return Me.ShzV272JigyoKazei
            Case "ShzV272NogyoKazeiData"
                Return Me.ShzV272NogyoKazei
            Case "ShzV272FudosanKazeiData"
                Return Me.ShzV272FudosanKazei
            Case "ShzV272KazeiUriageData"
                Return Me.ShzV272KazeiUriage
            Case "ShzV272KazeiShiireData"
                Return Me.ShzV272KazeiShiire
        End Select

        ' Reached for any id that matches none of the 26 type names, so callers must check the
        ' result for Nothing before using it.
        Return Nothing

    End Function

    ''' <summary>
    ''' データセットを結合して返します。
    ''' </summary>
    ''' <returns></returns>
    Public Function GetAllDataSet() As DataSet

        ' DataSet.Merge copies each member's tables and rows into this new DataSet, so later edits
        ' to result do not change the member data sets.
        Dim result As New DataSet
        ' Merges run in this fixed order. Tables that share a name across members end up as one
        ' table in result, and where rows match on a primary key, a later member's values replace
        ' an earlier one's. Reordering these lines can therefore change the combined values.
        result.Merge(Me.ShzKomonsakiInfo)
        result.Merge(Me.ShzKomonsakiKeiriTantosha)
        result.Merge(Me.ShzBase)
        result.Merge(Me.ShzKanpuMeisaisho)
        result.Merge(Me.ShzKanpuShisan)
        result.Merge(Me.ShzKanpuShiireKingaku)
        result.Merge(Me.ShzKanpuYushutsu)
        result.Merge(Me.Shz8perFhyo4Kani)
        result.Merge(Me.Shz8perJigyoKazei)
        result.Merge(Me.Shz8perNogyoKazei)
        result.Merge(Me.Shz8perFudosanKazei)
        result.Merge(Me.Shz8perKazeiUriage)
        result.Merge(Me.Shz8perKazeiShiire)
        result.Merge(Me.Shz6ShuFhyo5Kani)
        result.Merge(Me.Shz6ShuFhyo52Kani)
        result.Merge(Me.Shz6ShuShinkokushoKani)
        result.Merge(Me.ShzV272Fhyo1Ippan)
        result.Merge(Me.ShzV272Fhyo2Ippan)
        result.Merge(Me.ShzV272Fhyo22Ippan)
        result.Merge(Me.ShzV272ShinkokushoIppan)
        result.Merge(Me.ShzV272TokuKazeiShiire)
        result.Merge(Me.ShzV272JigyoKazei)
        result.Merge(Me.ShzV272NogyoKazei)
        result.Merge(Me.ShzV272FudosanKazei)
        result.Merge(Me.ShzV272KazeiUriage)
        result.Merge(Me.ShzV272KazeiShiire)

        ' The caller owns the returned DataSet; Dispose on this object releases only the member
        ' properties, not this result.
        Return result

    End Function

    ''' <summary>
    ''' データセットの破棄
    ''' </summary>
    Public Sub Dispose()
        ' Each member is checked for Nothing first, because a public setter may have cleared it; a
        ' member that is Nothing is skipped.
        If Me.ShzKomonsakiInfo IsNot Nothing Then
            Me.ShzKomonsakiInfo.Dispose()
        End If
        If Me.ShzKomonsakiKeiriTantosha IsNot Nothing Then
            Me.ShzKomonsakiKeiriTantosha.Dispose()
        End If
        If Me.ShzBase IsNot Nothing Then
            Me.ShzBase.Dispose()
        End If
        If Me.ShzKanpuMeisaisho IsNot Nothing Then
            Me.ShzKanpuMeisaisho.Dispose()
        End If
        If Me.ShzKanpuShisan IsNot Nothing Then
            Me.ShzKanpuShisan.Dispose()
        End If
        If Me.ShzKanpuShiireKingaku IsNot Nothing Then
            Me.ShzKanpuShiireKingaku.Dispose()
        End If
        If Me.ShzKanpuYushutsu IsNot Nothing Then
            Me.ShzKanpuYushutsu.Dispose()
        End If
        If Me.Shz8perFhyo4Kani IsNot Nothing Then
            Me.Shz8perFhyo4Kani.Dispose()
        End If
        If Me.Shz8perJigyoKazei IsNot Nothing Then
            Me.Shz8perJigyoKazei.Dispose()
        End If
        If Me.Shz8perNogyoKazei IsNot Nothing Then
            Me.Shz8perNogyoKazei.Dispose()
        End If
        If Me.Shz8perFudosanKazei IsNot Nothing Then
            Me.Shz8perFudosanKazei.Dispose()
        End If
        If Me.Shz8perKazeiUriage IsNot Nothing Then
            Me.Shz8perKazeiUriage.Dispose()
        End If
        If Me.Shz8perKazeiShiire IsNot Nothing Then
            Me.Shz8perKazeiShiire.Dispose()
        End If
        If Me.Shz6ShuFhyo5Kani IsNot Nothing Then
            Me.Shz6ShuFhyo5Kani.Dispose()
        End If
        If Me.Shz6ShuFhyo52Kani IsNot Nothing Then
            Me.Shz6ShuFhyo52Kani.Dispose()
        End If
        If Me.Shz6ShuShinkokushoKani IsNot Nothing Then
            Me.Shz6ShuShinkokushoKani.Dispose()
        End If
        If Me.ShzV272Fhyo1Ippan IsNot Nothing Then
            Me.ShzV272Fhyo1Ippan.Dispose()
        End If
        If Me.ShzV272Fhyo2Ippan IsNot Nothing Then
            Me.ShzV272Fhyo2Ippan.Dispose()
        End If
        If Me.ShzV272Fhyo22Ippan IsNot Nothing Then
            Me.ShzV272Fhyo22Ippan.Dispose()
        End If
        If Me.ShzV272ShinkokushoIppan IsNot Nothing Then
            Me.ShzV272ShinkokushoIppan.Dispose()
        End If
        If Me.ShzV272TokuKazeiShiire IsNot Nothing Then
            Me.ShzV272TokuKazeiShiire.Dispose()
        End If
        If Me.ShzV272JigyoKazei IsNot Nothing Then
            Me.ShzV272JigyoKazei.Dispose()
        End If
        If Me.ShzV272NogyoKazei IsNot Nothing Then
            Me.ShzV272NogyoKazei.Dispose()
        End If
        If Me.ShzV272FudosanKazei IsNot Nothing Then
            Me.ShzV272FudosanKazei.Dispose()
        End If
        If Me.ShzV272KazeiUriage IsNot Nothing Then
            Me.ShzV272KazeiUriage.Dispose()
        End If
        ' The properties still hold their references after this method ends, so FindDataSet
        ' returns the disposed instances and GetAllDataSet merges from them.
        If Me.ShzV272KazeiShiire IsNot Nothing Then
            Me.ShzV272KazeiShiire.Dispose()
        End If
    End Sub

End Class
