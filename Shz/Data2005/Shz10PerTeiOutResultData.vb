' Bundles many typed DataSets into one result object that can be passed around as a single unit,
' with each set held in its own public property. Callers reach one set by its type name through
' FindDataSet, take everything as one flat DataSet through GetAllDataSet, or release every set
' through Dispose. Every property starts as a fresh empty instance, so a set that nobody fills
' still exists and still contributes its tables when merged. All three methods walk the same
' properties in the same grouped order. A property added to the class has to be added to each of
' them, and given a key in FindDataSet, or those paths will pass it over.
Imports Jalnorex.Ixvorio.Framework.Data

'**************************************************************************************************
'　仮装_出力用データセットクラス
'
'履歴　　2014/5/1
'***************************************************************************************************
Public Class Shz10PerTeiOutResultData
    Inherits ResultData

    ''' <summary>
    ''' Each of these is a System.Data.DataSet subtype, since FindDataSet hands them back as that
    ''' type. The setters are public, so a caller may swap in another instance or set one to
    ''' Nothing. Dispose checks every property for Nothing for that reason, while GetAllDataSet
    ''' checks only the Shz10Per group.
    ''' </summary>
    Public Property ShzKomonsakiInfo As ShzKomonsakiInfoData = New ShzKomonsakiInfoData
    Public Property ShzKomonsakiKeiriTantosha As ShzKomonsakiKeiriTantoshaData = New ShzKomonsakiKeiriTantoshaData
    Public Property ShzBase As ShzBaseData = New ShzBaseData
    Public Property ShzKanpuMeisaisho As ShzKanpuMeisaishoData = New ShzKanpuMeisaishoData
    Public Property ShzKanpuShisan As ShzKanpuShisanData = New ShzKanpuShisanData
    Public Property ShzKanpuShiireKingaku As ShzKanpuShiireKingakuData = New ShzKanpuShiireKingakuData
    Public Property ShzKanpuYushutsu As ShzKanpuYushutsuData = New ShzKanpuYushutsuData

    ''' <summary>
    ''' The prefixes Shz8per, Shz6Shu, ShzV272 and Shz10Per form the groups that FindDataSet,
    ''' GetAllDataSet and Dispose all follow, in this same order.
    ''' </summary>
    Public Property Shz8perFhyo4Kani As Shz8perFhyo4KaniData = New Shz8perFhyo4KaniData
    Public Property Shz8perJigyoKazei As Shz8perJigyoKazeiData = New Shz8perJigyoKazeiData
    Public Property Shz8perNogyoKazei As Shz8perNogyoKazeiData = New Shz8perNogyoKazeiData
    Public Property Shz8perFudosanKazei As Shz8perFudosanKazeiData = New Shz8perFudosanKazeiData
    Public Property Shz8perKazeiUriage As Shz8perKazeiUriageData = New Shz8perKazeiUriageData
    Public Property Shz8perKazeiShiire As Shz8perKazeiShiireData = New Shz8perKazeiShiireData

    Public Property Shz6ShuFhyo5Kani As Shz6ShuFhyo5KaniData = New Shz6ShuFhyo5KaniData
    ''' <summary>
    ''' The property name drops the underscore that its type name keeps. FindDataSet therefore
    ''' answers to "Shz6ShuFhyo5_2KaniData", not to the property name plus "Data".
    ''' </summary>
    Public Property Shz6ShuFhyo52Kani As Shz6ShuFhyo5_2KaniData = New Shz6ShuFhyo5_2KaniData
    Public Property Shz6ShuShinkokushoKani As Shz6ShuShinkokushoKaniData = New Shz6ShuShinkokushoKaniData

    Public Property ShzV272Fhyo1Ippan As ShzV272Fhyo1IppanData = New ShzV272Fhyo1IppanData
    Public Property ShzV272Fhyo2Ippan As ShzV272Fhyo2IppanData = New ShzV272Fhyo2IppanData
    ''' <summary>
    ''' Same naming gap as Shz6ShuFhyo52Kani: the lookup key is "ShzV272Fhyo2_2IppanData", the type
    ''' name with its underscore.
    ''' </summary>
    Public Property ShzV272Fhyo22Ippan As ShzV272Fhyo2_2IppanData = New ShzV272Fhyo2_2IppanData
    Public Property ShzV272ShinkokushoIppan As ShzV272ShinkokushoIppanData = New ShzV272ShinkokushoIppanData
    Public Property ShzV272TokuKazeiShiire As ShzV272TokuKazeiShiireData = New ShzV272TokuKazeiShiireData
    Public Property ShzV272JigyoKazei As ShzV272JigyoKazeiData = New ShzV272JigyoKazeiData
    Public Property ShzV272NogyoKazei As ShzV272NogyoKazeiData = New ShzV272NogyoKazeiData
    Public Property ShzV272FudosanKazei As ShzV272FudosanKazeiData = New ShzV272FudosanKazeiData
    Public Property ShzV272KazeiUriage As ShzV272KazeiUriageData = New ShzV272KazeiUriageData
    Public Property ShzV272KazeiShiire As ShzV272KazeiShiireData = New ShzV272KazeiShiireData

    ''' <summary>
    ''' From here on, the 19 Shz10Per properties are the only ones that GetAllDataSet guards with a
    ''' Nothing check before merging.
    ''' </summary>
    Public Property Shz10PerT05x01x As Shz10PerT05x01xData = New Shz10PerT05x01xData
    Public Property Shz10PerT05x02x As Shz10PerT05x02xData = New Shz10PerT05x02xData
    Public Property Shz10PerT05x03x As Shz10PerT05x03xData = New Shz10PerT05x03xData

    Public Property Shz10PerFhyo1_1Ippan As Shz10PerFhyo1_1IppanData = New Shz10PerFhyo1_1IppanData
    Public Property Shz10PerFhyo1_2Ippan As Shz10PerFhyo1_2IppanData = New Shz10PerFhyo1_2IppanData
    Public Property Shz10PerFhyo2_1Ippan As Shz10PerFhyo2_1IppanData = New Shz10PerFhyo2_1IppanData
    Public Property Shz10PerFhyo2_2Ippan As Shz10PerFhyo2_2IppanData = New Shz10PerFhyo2_2IppanData
    Public Property Shz10PerShinkokushoIppan As Shz10PerShinkokushoIppanData = New Shz10PerShinkokushoIppanData
    Public Property Shz10PerKazeihyojun As Shz10PerKazeihyojunData = New Shz10PerKazeihyojunData
    Public Property Shz10PerFhyo4_1Kani As Shz10PerFhyo4_1KaniData = New Shz10PerFhyo4_1KaniData
    Public Property Shz10PerFhyo4_2Kani As Shz10PerFhyo4_2KaniData = New Shz10PerFhyo4_2KaniData
    Public Property Shz10PerFhyo5_1Kani As Shz10PerFhyo5_1KaniData = New Shz10PerFhyo5_1KaniData
    Public Property Shz10PerFhyo5_2Kani As Shz10PerFhyo5_2KaniData = New Shz10PerFhyo5_2KaniData
    Public Property Shz10PerShinkokushoKani As Shz10PerShinkokushoKaniData = New Shz10PerShinkokushoKaniData
    Public Property Shz10PerKazeiJigyo As Shz10PerKazeiJigyoData = New Shz10PerKazeiJigyoData
    Public Property Shz10PerKazeiNogyo As Shz10PerKazeiNogyoData = New Shz10PerKazeiNogyoData
    Public Property Shz10PerKazeiFudosan As Shz10PerKazeiFudosanData = New Shz10PerKazeiFudosanData
    Public Property Shz10PerKazeiUriage As Shz10PerKazeiUriageData = New Shz10PerKazeiUriageData
    Public Property Shz10PerKazeiShiire As Shz10PerKazeiShiireData = New Shz10PerKazeiShiireData

    ''' <summary>
    ''' Maps a type name to the property holding that set. For example, "ShzBaseData" returns
    ''' ShzBase and "Shz10PerFhyo1_1IppanData" returns Shz10PerFhyo1_1Ippan. The live instance is
    ''' returned, not a copy, so rows changed through the result show up in this object and in later
    ''' GetAllDataSet calls. It is declared Overloads, so it hides any same-signature base member,
    ''' and which one runs depends on the declared type of the reference used.
    ''' </summary>
    Public Overloads Function FindDataSet(ByVal typeDataSetId As String) As System.Data.DataSet
        Select Case typeDataSetId
            Case "ShzKomonsakiInfoData"
                Return ShzKomonsakiInfo
            Case "ShzKomonsakiKeiriTantoshaData"
                Return ShzKomonsakiKeiriTantosha
            Case "ShzBaseData"
                Return ShzBase
            Case "ShzKanpuMeisaishoData"
                Return ShzKanpuMeisaisho
            Case "ShzKanpuShisanData"
                Return ShzKanpuShisan
            Case "ShzKanpuShiireKingakuData"
                Return ShzKanpuShiireKingaku
            Case "ShzKanpuYushutsuData"
                Return ShzKanpuYushutsu
            Case "Shz8perFhyo4KaniData"
                Return Shz8perFhyo4Kani
            Case "Shz8perJigyoKazeiData"
                Return Shz8perJigyoKazei
            Case "Shz8perNogyoKazeiData"
                Return Shz8perNogyoKazei
            Case "Shz8perFudosanKazeiData"
                Return Shz8perFudosanKazei
            Case "Shz8perKazeiUriageData"
                Return Shz8perKazeiUriage
            Case "Shz8perKazeiShiireData"
                Return Shz8perKazeiShiire
            Case "Shz6ShuFhyo5KaniData"
                Return Shz6ShuFhyo5Kani
            ' The key keeps the underscore, but the property it returns, Shz6ShuFhyo52Kani, does
            ' not.
            Case "Shz6ShuFhyo5_2KaniData"
                Return Shz6ShuFhyo52Kani
            Case "Shz6ShuShinkokushoKaniData"
                Return Shz6ShuShinkokushoKani
            Case "ShzV272Fhyo1IppanData"
                Return ShzV272Fhyo1Ippan
            Case "ShzV272Fhyo2IppanData"
                Return ShzV272Fhyo2Ippan
            ' The key keeps the underscore, but the property it returns, ShzV272Fhyo22Ippan, does
            ' not.
            Case "ShzV272Fhyo2_2IppanData"
                Return ShzV272Fhyo22Ippan
            Case "ShzV272ShinkokushoIppanData"
                Return ShzV272ShinkokushoIppan
            Case "ShzV272TokuKazeiShiireData"
                Return ShzV272TokuKazeiShiire
            Case "ShzV272JigyoKazeiData"
                Return ShzV272JigyoKazei
            Case "ShzV272NogyoKazeiData"
                Return ShzV272NogyoKazei
            Case "ShzV272FudosanKazeiData"
                Return ShzV272FudosanKazei
            Case "ShzV272KazeiUriageData"
                Return ShzV272KazeiUriage
            Case "ShzV272KazeiShiireData"
                Return ShzV272KazeiShiire
            Case "Shz10PerT05x01xData"
                Return Shz10PerT05x01x
            Case "Shz10PerT05x02xData"
                Return Shz10PerT05x02x
            Case "Shz10PerT05x03xData"
                Return Shz10PerT05x03x
            Case "Shz10PerFhyo1_1IppanData"
                Return Shz10PerFhyo1_1Ippan
            Case "Shz10PerFhyo1_2IppanData"
                Return Shz10PerFhyo1_2Ippan
            Case "Shz10PerFhyo2_1IppanData"
                Return Shz10PerFhyo2_1Ippan
            Case "Shz10PerFhyo2_2IppanData"
                Return Shz10PerFhyo2_2Ippan
            Case "Shz10PerShinkokushoIppanData"
                Return Shz10PerShinkokushoIppan
            Case "Shz10PerKazeihyojunData"
                Return Shz10PerKazeihyojun
            Case "Shz10PerFhyo4_1KaniData"
                Return Shz10PerFhyo4_1Kani
            Case "Shz10PerFhyo4_2KaniData"
                Return Shz10PerFhyo4_2Kani
            Case "Shz10PerFhyo5_1KaniData"
                Return Shz10PerFhyo5_1Kani
            Case "Shz10PerFhyo5_2KaniData"
                Return Shz10PerFhyo5_2Kani
            Case "Shz10PerShinkokushoKaniData"
                Return Shz10PerShinkokushoKani
            Case "Shz10PerKazeiJigyoData"
                Return Shz10PerKazeiJigyo
            Case "Shz10PerKazeiNogyoData"
                Return Shz10PerKazeiNogyo
            Case "Shz10PerKazeiFudosanData"
                Return Shz10PerKazeiFudosan
            Case "Shz10PerKazeiUriageData"
                Return Shz10PerKazeiUriage
            Case "Shz10PerKazeiShiireData"
                Return Shz10PerKazeiShiire
            ' An unknown name, a Nothing argument and a property that was set to Nothing all end
            ' in Nothing. Callers cannot tell these cases apart and must check the result before
            ' use.
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Builds a new DataSet and merges the sets into it in property order. Each Merge brings a
    ''' source's table schemas and rows into ds. When two sources carry a table of the same name,
    ''' the later rows go into the existing table and are matched by primary key where one is
    ''' defined, so the merge order decides which values end up there. The returned set has its own
    ''' tables, separate from the properties, and the caller owns it.
    ''' </summary>
    Public Overloads Function GetAllDataSet() As System.Data.DataSet
        Dim ds As New DataSet

        ' The first 26 merges, up to ShzV272KazeiShiire, run without a Nothing check. These
        ' properties must therefore still hold an instance whenever this method is called.
        ds.Merge(ShzKomonsakiInfo)
        ds.Merge(ShzKomonsakiKeiriTantosha)
        ds.Merge(ShzBase)
        ds.Merge(ShzKanpuMeisaisho)
        ds.Merge(ShzKanpuShisan)
        ds.Merge(ShzKanpuShiireKingaku)
        ds.Merge(ShzKanpuYushutsu)

        ' The Shz8per group comes after the base sets and before the Shz6Shu sets. Where table
        ' names collide, this order decides which group's rows are merged last.
        ds.Merge(Shz8perFhyo4Kani)
        ds.Merge(Shz8perJigyoKazei)
        ds.Merge(Shz8perNogyoKazei)
        ds.Merge(Shz8perFudosanKazei)
        ds.Merge(Shz8perKazeiUriage)
        ds.Merge(Shz8perKazeiShiire)

        ds.Merge(Shz6ShuFhyo5Kani)
        ds.Merge(Shz6ShuFhyo52Kani)
        ds.Merge(Shz6ShuShinkokushoKani)

        ds.Merge(ShzV272Fhyo1Ippan)
        ds.Merge(ShzV272Fhyo2Ippan)
        ds.Merge(ShzV272Fhyo22Ippan)
        ds.Merge(ShzV272ShinkokushoIppan)
        ds.Merge(ShzV272TokuKazeiShiire)

        ds.Merge(ShzV272JigyoKazei)
        ds.Merge(ShzV272NogyoKazei)
        ds.Merge(ShzV272FudosanKazei)
        ds.Merge(ShzV272KazeiUriage)
        ds.Merge(ShzV272KazeiShiire)

        ' From here on, each set is merged only when it is not Nothing. A caller may clear any of
        ' these 19 properties, and the result then simply lacks those tables.
        If (Shz10PerT05x01x IsNot Nothing) Then
            ds.Merge(Shz10PerT05x01x)
        End If
        If (Shz10PerT05x02x IsNot Nothing) Then
            ds.Merge(Shz10PerT05x02x)
        End If
        If (Shz10PerT05x03x IsNot Nothing) Then
            ds.Merge(Shz10PerT05x03x)
        End If
        If (Shz10PerFhyo1_1Ippan IsNot Nothing) Then
            ds.Merge(Shz10PerFhyo1_1Ippan)
        End If
        If (Shz10PerFhyo1_2Ippan IsNot Nothing) Then
            ds.Merge(Shz10PerFhyo1_2Ippan)
        End If
        If (Shz10PerFhyo2_1Ippan IsNot Nothing) Then
            ds.Merge(Shz10PerFhyo2_1Ippan)
        End If
        If (Shz10PerFhyo2_2Ippan IsNot Nothing) Then
            ds.Merge(Shz10PerFhyo2_2Ippan)
        End If
        If (Shz10PerShinkokushoIppan IsNot Nothing) Then
            ds.Merge(Shz10PerShinkokushoIppan)
        End If
        If (Shz10PerKazeihyojun IsNot Nothing) Then
            ds.Merge(Shz10PerKazeihyojun)
        End If
        If (Shz10PerFhyo4_1Kani IsNot Nothing) Then
            ds.Merge(Shz10PerFhyo4_1Kani)
        End If
        If (Shz10PerFhyo4_2Kani IsNot Nothing) Then
            ds.Merge(Shz10PerFhyo4_2Kani)
        End If
        If (Shz10PerFhyo5_1Kani IsNot Nothing) Then
            ds.Merge(Shz10PerFhyo5_1Kani)
        End If
        If (Shz10PerFhyo5_2Kani IsNot Nothing) Then
            ds.Merge(Shz10PerFhyo5_2Kani)
        End If
        If (Shz10PerShinkokushoKani IsNot Nothing) Then
            ds.Merge(Shz10PerShinkokushoKani)
        End If
        If (Shz10PerKazeiJigyo IsNot Nothing) Then
            ds.Merge(Shz10PerKazeiJigyo)
        End If
        If (Shz10PerKazeiNogyo IsNot Nothing) Then
            ds.Merge(Shz10PerKazeiNogyo)
        End If
        If (Shz10PerKazeiFudosan IsNot Nothing) Then
            ds.Merge(Shz10PerKazeiFudosan)
        End If
        If (Shz10PerKazeiUriage IsNot Nothing) Then
            ds.Merge(Shz10PerKazeiUriage)
        End If
        If (Shz10PerKazeiShiire IsNot Nothing) Then
            ds.Merge(Shz10PerKazeiShiire)
        End If

        ' If every property is still a fresh empty instance, ds holds the combined table schemas
        ' of all the sets but no rows.
        Return ds
    End Function

    ''' <summary>
    ''' Disposes each set that is not Nothing, in the same grouped order as the properties. The
    ''' references are left in place, so the properties and FindDataSet still return the disposed
    ''' instances afterward. It is declared Overloads rather than Overrides, so only calls made
    ''' through a Shz10PerTeiOutResultData-typed reference reach this method.
    ''' </summary>
    Public Overloads Sub Dispose()
        ' Without this check, a property that a caller had set to Nothing would make the Dispose
        ' call throw a NullReferenceException.
        If (ShzKomonsakiInfo IsNot Nothing) Then
            ShzKomonsakiInfo.Dispose()
        End If
        If (ShzKomonsakiKeiriTantosha IsNot Nothing) Then
            ShzKomonsakiKeiriTantosha.Dispose()
        End If
        If (ShzBase IsNot Nothing) Then
            ShzBase.Dispose()
        End If
        If (ShzKanpuMeisaisho IsNot Nothing) Then
            ShzKanpuMeisaisho.Dispose()
        End If
        If (ShzKanpuShisan IsNot Nothing) Then
            ShzKanpuShisan.Dispose()
        End If
        If (ShzKanpuShiireKingaku IsNot Nothing) Then
            ShzKanpuShiireKingaku.Dispose()
        End If
        If (ShzKanpuYushutsu IsNot Nothing) Then
            ShzKanpuYushutsu.Dispose()
        End If

        ' Disposing these sets leaves any DataSet already returned by GetAllDataSet unaffected,
        ' because that set holds its own merged tables.
        If (Shz8perFhyo4Kani IsNot Nothing) Then
            Shz8perFhyo4Kani.Dispose()
        End If
        If (Shz8perJigyoKazei IsNot Nothing) Then
            Shz8perJigyoKazei.Dispose()
        End If
        If (Shz8perNogyoKazei IsNot Nothing) Then
            Shz8perNogyoKazei.Dispose()
        End If
        If (Shz8perFudosanKazei IsNot Nothing) Then
            Shz8perFudosanKazei.Dispose()
        End If
        If (Shz8perKazeiUriage IsNot Nothing) Then
            Shz8perKazeiUriage.Dispose()
        End If
        If (Shz8perKazeiShiire IsNot Nothing) Then
            Shz8perKazeiShiire.Dispose()
        End If

        If (Shz6ShuFhyo5Kani IsNot Nothing) Then
            Shz6ShuFhyo5Kani.Dispose()
        End If
        If (Shz6ShuFhyo52Kani IsNot Nothing) Then
            Shz6ShuFhyo52Kani.Dispose()
        End If
        If (Shz6ShuShinkokushoKani IsNot Nothing) Then
            Shz6ShuShinkokushoKani.Dispose()
        End If

        If (ShzV272Fhyo1Ippan IsNot Nothing) Then
            ShzV272Fhyo1Ippan.Dispose()
        End If
        If (ShzV272Fhyo2Ippan IsNot Nothing) Then
            ShzV272Fhyo2Ippan.Dispose()
        End If
        If (ShzV272Fhyo22Ippan IsNot Nothing) Then
            ShzV272Fhyo22Ippan.Dispose()
        End If
        If (ShzV272ShinkokushoIppan IsNot Nothing) Then
            ShzV272ShinkokushoIppan.Dispose()
        End If
        If (ShzV272TokuKazeiShiire IsNot Nothing) Then
            ShzV272TokuKazeiShiire.Dispose()
        End If
        If (ShzV272JigyoKazei IsNot Nothing) Then
            ShzV272JigyoKazei.Dispose()
        End If
        If (ShzV272NogyoKazei IsNot Nothing) Then
            ShzV272NogyoKazei.Dispose()
        End If
        If (ShzV272FudosanKazei IsNot Nothing) Then
            ShzV272FudosanKazei.Dispose()
        End If
        If (ShzV272KazeiUriage IsNot Nothing) Then
            ShzV272KazeiUriage.Dispose()
        End If
        If (ShzV272KazeiShiire IsNot Nothing) Then
            ShzV272KazeiShiire.Dispose()
        End If

        ' The Shz10Per sets get the same Nothing check as every group above. This differs from
        ' GetAllDataSet, which applies the check only to this group.
        If (Shz10PerT05x01x IsNot Nothing) Then
            Shz10PerT05x01x.Dispose()
        End If
        If (Shz10PerT05x02x IsNot Nothing) Then
            Shz10PerT05x02x.Dispose()
        End If
        If (Shz10PerT05x03x IsNot Nothing) Then
            Shz10PerT05x03x.Dispose()
        End If

        If (Shz10PerFhyo1_1Ippan IsNot Nothing) Then
            Shz10PerFhyo1_1Ippan.Dispose()
        End If
        If (Shz10PerFhyo1_2Ippan IsNot Nothing) Then
            Shz10PerFhyo1_2Ippan.Dispose()
        End If
        If (Shz10PerFhyo2_1Ippan IsNot Nothing) Then
            Shz10PerFhyo2_1Ippan.Dispose()
        End If
        If (Shz10PerFhyo2_2Ippan IsNot Nothing) Then
            Shz10PerFhyo2_2Ippan.Dispose()
        End If
        If (Shz10PerShinkokushoIppan IsNot Nothing) Then
            Shz10PerShinkokushoIppan.Dispose()
        End If
        If (Shz10PerKazeihyojun IsNot Nothing) Then
            Shz10PerKazeihyojun.Dispose()
        End If
        If (Shz10PerFhyo4_1Kani IsNot Nothing) Then
            Shz10PerFhyo4_1Kani.Dispose()
        End If
        If (Shz10PerFhyo4_2Kani IsNot Nothing) Then
            Shz10PerFhyo4_2Kani.Dispose()
        End If
        If (Shz10PerFhyo5_1Kani IsNot Nothing) Then
            Shz10PerFhyo5_1Kani.Dispose()
        End If
        If (Shz10PerFhyo5_2Kani IsNot Nothing) Then
            Shz10PerFhyo5_2Kani.Dispose()
        End If
        If (Shz10PerShinkokushoKani IsNot Nothing) Then
            Shz10PerShinkokushoKani.Dispose()
        End If
        If (Shz10PerKazeiJigyo IsNot Nothing) Then
            Shz10PerKazeiJigyo.Dispose()
        End If
        If (Shz10PerKazeiNogyo IsNot Nothing) Then
            Shz10PerKazeiNogyo.Dispose()
        End If
        If (Shz10PerKazeiFudosan IsNot Nothing) Then
            Shz10PerKazeiFudosan.Dispose()
        End If
        If (Shz10PerKazeiUriage IsNot Nothing) Then
            Shz10PerKazeiUriage.Dispose()
        End If
        ' The method ends after this set without calling MyBase.Dispose. Whatever ResultData
        ' itself holds is therefore not released here.
        If (Shz10PerKazeiShiire IsNot Nothing) Then
            Shz10PerKazeiShiire.Dispose()
        End If

    End Sub

End Class
