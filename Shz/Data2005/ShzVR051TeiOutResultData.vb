Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 停止
''' </summary>
Public Class ShzVR051TeiOutResultData
    Inherits ResultData

    '管理情報
    Public Property ShzKomonsakiInfo As ShzKomonsakiInfoData = Nothing
    ''' <summary>
    ''' The "= Nothing" initializer on each property runs before the constructor body, which then
    ''' replaces it with a fresh instance. A property therefore reads Nothing only after a caller
    ''' assigns Nothing to it. From ShzKomonsakiInfo through ShzV272KazeiShiire, that must not
    ''' happen before GetAllDataSet runs, because those sets are merged there without a check.
    ''' </summary>
    Public Property ShzKomonsakiKeiriTantosha As ShzKomonsakiKeiriTantoshaData = Nothing


    '基礎項目
    Public Property ShzBase As ShzBaseData = Nothing


    '付表情報
    Public Property ShzKanpuMeisaisho As ShzKanpuMeisaishoData = Nothing
    ''' <summary>
    ''' Each set declared here has to be listed in FindDataSet, GetAllDataSet, the constructor and
    ''' Dispose as well. A set missing from one of them is skipped there without any error.
    ''' </summary>
    Public Property ShzKanpuShisan As ShzKanpuShisanData = Nothing
    Public Property ShzKanpuShiireKingaku As ShzKanpuShiireKingakuData = Nothing
    Public Property ShzKanpuYushutsu As ShzKanpuYushutsuData = Nothing
    Public Property Shz8perFhyo4Kani As Shz8perFhyo4KaniData = Nothing
    ''' <summary>
    ''' Shz8perJigyoKazei, Shz8perNogyoKazei and Shz8perFudosanKazei, like their ShzV272 matches,
    ''' put Kazei after the other word. Shz10Per and ShzVR060 put Kazei first, as in
    ''' Shz10PerKazeiJigyo. A key written in one word order will not find a set named in the other.
    ''' </summary>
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
    ''' From this property on, a set may be set to Nothing. GetAllDataSet then leaves its tables
    ''' out, FindDataSet returns Nothing for its key, and Dispose skips it.
    ''' </summary>
    Public Property Shz10PerT05x01x As Shz10PerT05x01xData = Nothing
    Public Property Shz10PerT05x02x As Shz10PerT05x02xData = Nothing
    Public Property Shz10PerT05x03x As Shz10PerT05x03xData = Nothing
    Public Property Shz10PerFhyo1_1Ippan As Shz10PerFhyo1_1IppanData = Nothing
    Public Property Shz10PerFhyo1_2Ippan As Shz10PerFhyo1_2IppanData = Nothing
    Public Property Shz10PerFhyo2_1Ippan As Shz10PerFhyo2_1IppanData = Nothing
    Public Property Shz10PerFhyo2_2Ippan As Shz10PerFhyo2_2IppanData = Nothing
    Public Property Shz10PerShinkokushoIppan As Shz10PerShinkokushoIppanData = Nothing
    Public Property Shz10PerKazeihyojun As Shz10PerKazeihyojunData = Nothing
    Public Property Shz10PerFhyo4_1Kani As Shz10PerFhyo4_1KaniData = Nothing
    Public Property Shz10PerFhyo4_2Kani As Shz10PerFhyo4_2KaniData = Nothing
    Public Property Shz10PerFhyo5_1Kani As Shz10PerFhyo5_1KaniData = Nothing
    Public Property Shz10PerFhyo5_2Kani As Shz10PerFhyo5_2KaniData = Nothing
    Public Property Shz10PerShinkokushoKani As Shz10PerShinkokushoKaniData = Nothing
    Public Property Shz10PerKazeiJigyo As Shz10PerKazeiJigyoData = Nothing
    Public Property Shz10PerKazeiNogyo As Shz10PerKazeiNogyoData = Nothing
    Public Property Shz10PerKazeiFudosan As Shz10PerKazeiFudosanData = Nothing
    Public Property Shz10PerKazeiUriage As Shz10PerKazeiUriageData = Nothing
    Public Property Shz10PerKazeiShiire As Shz10PerKazeiShiireData = Nothing
    Public Property ShzVR030Fhyo1_3Ippan As ShzVR030Fhyo1_3IppanData = Nothing
    Public Property ShzVR030Fhyo2_1Ippan As ShzVR030Fhyo2_1IppanData = Nothing
    Public Property ShzVR030Fhyo2_2Ippan As ShzVR030Fhyo2_2IppanData = Nothing
    Public Property ShzVR030Fhyo2_3Ippan As ShzVR030Fhyo2_3IppanData = Nothing
    Public Property ShzVR030Fhyo4_3Kani As ShzVR030Fhyo4_3KaniData = Nothing
    Public Property ShzVR030Fhyo5_3Kani As ShzVR030Fhyo5_3KaniData = Nothing
    Public Property ShzVR051ShinkokushoIppan As ShzVR051ShinkokushoIppanData = Nothing
    Public Property ShzVR051ShinkokushoKani As ShzVR051ShinkokushoKaniData = Nothing
    Public Property ShzVR051Fhyo2_1Ippan As ShzVR051Fhyo2_1IppanData = Nothing
    Public Property ShzVR051Fhyo2_2Ippan As ShzVR051Fhyo2_2IppanData = Nothing
    Public Property ShzVR051Fhyo2_3Ippan As ShzVR051Fhyo2_3IppanData = Nothing
    ''' <summary>
    ''' The property is ShzVR051Fhyo6 but its type, and so its FindDataSet key, is
    ''' ShzVR051Fhyo6xData.
    ''' </summary>
    Public Property ShzVR051Fhyo6 As ShzVR051Fhyo6xData = Nothing
    ''' <summary>
    ''' The ShzVR060 sets are merged last in GetAllDataSet. Under the overwrite rule of Merge, their
    ''' rows win any primary-key clash with an earlier set that holds a table of the same name.
    ''' </summary>
    Public Property ShzVR060KazeiJigyo As ShzVR060KazeiJigyoData = Nothing
    Public Property ShzVR060KazeiNogyo As ShzVR060KazeiNogyoData = Nothing
    Public Property ShzVR060KazeiFudosan As ShzVR060KazeiFudosanData = Nothing
    Public Property ShzVR060KazeiUriage As ShzVR060KazeiUriageData = Nothing
    Public Property ShzVR060KazeiShiire As ShzVR060KazeiShiireData = Nothing

    ''' <summary>
    ''' typeDataSetIdで指定されたクラスのインスタンスを取得する
    ''' </summary>
    ''' <param name="typeDataSetId">クラス名</param>
    ''' <returns>クラスのインスタンス</returns>
    Public Function FindDataSet(ByVal typeDataSetId As String) As System.Data.DataSet
        ' Keys are the data set type names, not the property names, matched as whole strings.
        ' Three of them differ from their property: "Shz6ShuFhyo5_2KaniData",
        ' "ShzV272Fhyo2_2IppanData" and "ShzVR051Fhyo6xData".
        Dim dataSet As System.Data.DataSet
        ' The set held by the property is returned itself, not a copy, so a caller that changes it
        ' changes what this object holds and what GetAllDataSet later merges.
        Select Case typeDataSetId
            Case "ShzKomonsakiInfoData"
                ' Passing the property name, for example "ShzKomonsakiInfo" without the "Data"
                ' suffix, matches no Case and falls through to Case Else. The result is then
                ' Nothing, not this set.
                dataSet = Me.ShzKomonsakiInfo
            Case "ShzKomonsakiKeiriTantoshaData"
                dataSet = Me.ShzKomonsakiKeiriTantosha
            Case "ShzBaseData"
                dataSet = Me.ShzBase
            Case "ShzKanpuMeisaishoData"
                dataSet = Me.ShzKanpuMeisaisho
            Case "ShzKanpuShisanData"
                dataSet = Me.ShzKanpuShisan
            Case "ShzKanpuShiireKingakuData"
                dataSet = Me.ShzKanpuShiireKingaku
            Case "ShzKanpuYushutsuData"
                dataSet = Me.ShzKanpuYushutsu
            Case "Shz8perFhyo4KaniData"
                dataSet = Me.Shz8perFhyo4Kani
            Case "Shz8perJigyoKazeiData"
                dataSet = Me.Shz8perJigyoKazei
            Case "Shz8perNogyoKazeiData"
                dataSet = Me.Shz8perNogyoKazei
            Case "Shz8perFudosanKazeiData"
                dataSet = Me.Shz8perFudosanKazei
            Case "Shz8perKazeiUriageData"
                dataSet = Me.Shz8perKazeiUriage
            Case "Shz8perKazeiShiireData"
                dataSet = Me.Shz8perKazeiShiire
            ' "Shz6ShuFhyo5KaniData" and "Shz6ShuFhyo5_2KaniData" are separate keys that differ
            ' only by "_2". A slip between them returns the other set instead of Nothing, so the
            ' mistake does not show up as a missing result.
            Case "Shz6ShuFhyo5KaniData"
                dataSet = Me.Shz6ShuFhyo5Kani
            Case "Shz6ShuFhyo5_2KaniData"
                ' The key keeps the underscore of the type name while the property drops it.
                ' Search by "Shz6ShuFhyo5_2KaniData", not by the property name.
                dataSet = Me.Shz6ShuFhyo52Kani
            Case "Shz6ShuShinkokushoKaniData"
                dataSet = Me.Shz6ShuShinkokushoKani
            Case "ShzV272Fhyo1IppanData"
                dataSet = Me.ShzV272Fhyo1Ippan
            ' "ShzV272Fhyo2IppanData" and "ShzV272Fhyo2_2IppanData" likewise differ only by "_2".
            ' Each selects its own property, and a wrong key still returns a set, just the other
            ' one.
            Case "ShzV272Fhyo2IppanData"
                dataSet = Me.ShzV272Fhyo2Ippan
            Case "ShzV272Fhyo2_2IppanData"
                ' Same pattern as Shz6ShuFhyo52Kani: the key is the type name with the underscore.
                dataSet = Me.ShzV272Fhyo22Ippan
            Case "ShzV272ShinkokushoIppanData"
                dataSet = Me.ShzV272ShinkokushoIppan
            Case "ShzV272TokuKazeiShiireData"
                dataSet = Me.ShzV272TokuKazeiShiire
            Case "ShzV272JigyoKazeiData"
                dataSet = Me.ShzV272JigyoKazei
            Case "ShzV272NogyoKazeiData"
                dataSet = Me.ShzV272NogyoKazei
            Case "ShzV272FudosanKazeiData"
                dataSet = Me.ShzV272FudosanKazei
            Case "ShzV272KazeiUriageData"
                dataSet = Me.ShzV272KazeiUriage
            Case "ShzV272KazeiShiireData"
                dataSet = Me.ShzV272KazeiShiire
            ' The three Shz10PerT05x keys differ only in their middle digit, 01, 02 or 03. Each
            ' maps to the property with the same digits.
            Case "Shz10PerT05x01xData"
                dataSet = Me.Shz10PerT05x01x
            Case "Shz10PerT05x02xData"
                dataSet = Me.Shz10PerT05x02x
            Case "Shz10PerT05x03xData"
                dataSet = Me.Shz10PerT05x03x
            Case "Shz10PerFhyo1_1IppanData"
                dataSet = Me.Shz10PerFhyo1_1Ippan
            Case "Shz10PerFhyo1_2IppanData"
                dataSet = Me.Shz10PerFhyo1_2Ippan
            Case "Shz10PerFhyo2_1IppanData"
                dataSet = Me.Shz10PerFhyo2_1Ippan
            Case "Shz10PerFhyo2_2IppanData"
                dataSet = Me.Shz10PerFhyo2_2Ippan
            Case "Shz10PerShinkokushoIppanData"
                dataSet = Me.Shz10PerShinkokushoIppan
            Case "Shz10PerKazeihyojunData"
                dataSet = Me.Shz10PerKazeihyojun
            Case "Shz10PerFhyo4_1KaniData"
                dataSet = Me.Shz10PerFhyo4_1Kani
            Case "Shz10PerFhyo4_2KaniData"
                dataSet = Me.Shz10PerFhyo4_2Kani
            Case "Shz10PerFhyo5_1KaniData"
                dataSet = Me.Shz10PerFhyo5_1Kani
            Case "Shz10PerFhyo5_2KaniData"
                dataSet = Me.Shz10PerFhyo5_2Kani
            Case "Shz10PerShinkokushoKaniData"
                dataSet = Me.Shz10PerShinkokushoKani
            Case "Shz10PerKazeiJigyoData"
                dataSet = Me.Shz10PerKazeiJigyo
            Case "Shz10PerKazeiNogyoData"
                dataSet = Me.Shz10PerKazeiNogyo
            Case "Shz10PerKazeiFudosanData"
                dataSet = Me.Shz10PerKazeiFudosan
            Case "Shz10PerKazeiUriageData"
                dataSet = Me.Shz10PerKazeiUriage
            Case "Shz10PerKazeiShiireData"
                dataSet = Me.Shz10PerKazeiShiire
            Case "ShzVR030Fhyo1_3IppanData"
                dataSet = Me.ShzVR030Fhyo1_3Ippan
            ' Fhyo2_1Ippan, Fhyo2_2Ippan and Fhyo2_3Ippan appear under more than one prefix.
            ' Shz10Per has 2_1 and 2_2; ShzVR030 and ShzVR051 have all three. Only the prefix
            ' decides which set comes back, for example "ShzVR030Fhyo2_1IppanData" versus
            ' "ShzVR051Fhyo2_1IppanData".
            Case "ShzVR030Fhyo2_1IppanData"
                dataSet = Me.ShzVR030Fhyo2_1Ippan
            Case "ShzVR030Fhyo2_2IppanData"
                dataSet = Me.ShzVR030Fhyo2_2Ippan
            Case "ShzVR030Fhyo2_3IppanData"
                dataSet = Me.ShzVR030Fhyo2_3Ippan
            Case "ShzVR030Fhyo4_3KaniData"
                dataSet = Me.ShzVR030Fhyo4_3Kani
            Case "ShzVR030Fhyo5_3KaniData"
                dataSet = Me.ShzVR030Fhyo5_3Kani
            Case "ShzVR051ShinkokushoIppanData"
                dataSet = Me.ShzVR051ShinkokushoIppan
            Case "ShzVR051ShinkokushoKaniData"
                dataSet = Me.ShzVR051ShinkokushoKani
            Case "ShzVR051Fhyo2_1IppanData"
                dataSet = Me.ShzVR051Fhyo2_1Ippan
            Case "ShzVR051Fhyo2_2IppanData"
                dataSet = Me.ShzVR051Fhyo2_2Ippan
            Case "ShzVR051Fhyo2_3IppanData"
                dataSet = Me.ShzVR051Fhyo2_3Ippan
            Case "ShzVR051Fhyo6xData"
                ' The key carries the trailing "x" of the type name ShzVR051Fhyo6xData, which the
                ' property name does not have.
                dataSet = Me.ShzVR051Fhyo6
            Case "ShzVR060KazeiJigyoData"
                dataSet = Me.ShzVR060KazeiJigyo
            Case "ShzVR060KazeiNogyoData"
                dataSet = Me.ShzVR060KazeiNogyo
            Case "ShzVR060KazeiFudosanData"
                dataSet = Me.ShzVR060KazeiFudosan
            Case "ShzVR060KazeiUriageData"
                dataSet = Me.ShzVR060KazeiUriage
            Case "ShzVR060KazeiShiireData"
                dataSet = Me.ShzVR060KazeiShiire
            ' An unknown name gives Nothing. A known name also gives Nothing if its property was
            ' set to Nothing, so callers must check the result either way.
            Case Else
                dataSet = Nothing
        End Select
        ' The static type of the result is DataSet. A caller that needs the specific type casts it
        ' back to the type named by the key, for example ShzBaseData for "ShzBaseData". A cast on
        ' a Nothing result yields Nothing, so the Nothing check is still needed afterwards.
        Return dataSet
    End Function

    ''' <summary>
    ''' クラスが保持する全てのDataSetを取得する
    ''' </summary>
    ''' <returns>DataSet</returns>
    Public Function GetAllDataSet() As System.Data.DataSet
        ' The result is a new DataSet filled by Merge, which copies the rows. Edits made to the
        ' result do not flow back into the held sets.
        Dim allDataSet As New System.Data.DataSet
        ' Merge joins tables that share a name, and a later row with the same primary key
        ' overwrites the earlier one. For example, if two sets both held table T with a row of key
        ' 1, the values of the set merged last would be kept. Keep this order if table names can
        ' overlap.
        allDataSet.Merge(Me.ShzKomonsakiInfo)
        ' None of these merges checks for Nothing. DataSet.Merge throws ArgumentNullException when
        ' given Nothing, so each property from ShzKomonsakiInfo through ShzV272KazeiShiire must
        ' hold an instance when this method runs.
        allDataSet.Merge(Me.ShzKomonsakiKeiriTantosha)
        ' Merge with a single DataSet argument uses MissingSchemaAction.Add. If two sets hold a
        ' table T with different columns, say X in one and X and Y in the other, the result's T
        ' gets both columns. Rows from the first set then read DBNull in Y.
        allDataSet.Merge(Me.ShzBase)
        allDataSet.Merge(Me.ShzKanpuMeisaisho)
        allDataSet.Merge(Me.ShzKanpuShisan)
        allDataSet.Merge(Me.ShzKanpuShiireKingaku)
        allDataSet.Merge(Me.ShzKanpuYushutsu)
        allDataSet.Merge(Me.Shz8perFhyo4Kani)
        allDataSet.Merge(Me.Shz8perJigyoKazei)
        allDataSet.Merge(Me.Shz8perNogyoKazei)
        allDataSet.Merge(Me.Shz8perFudosanKazei)
        allDataSet.Merge(Me.Shz8perKazeiUriage)
        allDataSet.Merge(Me.Shz8perKazeiShiire)
        allDataSet.Merge(Me.Shz6ShuFhyo5Kani)
        ' The set is merged under its property name. That name does not matter here; only table
        ' names and primary keys decide how its rows combine with the others.
        allDataSet.Merge(Me.Shz6ShuFhyo52Kani)
        allDataSet.Merge(Me.Shz6ShuShinkokushoKani)
        allDataSet.Merge(Me.ShzV272Fhyo1Ippan)
        allDataSet.Merge(Me.ShzV272Fhyo2Ippan)
        allDataSet.Merge(Me.ShzV272Fhyo22Ippan)
        allDataSet.Merge(Me.ShzV272ShinkokushoIppan)
        allDataSet.Merge(Me.ShzV272TokuKazeiShiire)
        allDataSet.Merge(Me.ShzV272JigyoKazei)
        allDataSet.Merge(Me.ShzV272NogyoKazei)
        allDataSet.Merge(Me.ShzV272FudosanKazei)
        allDataSet.Merge(Me.ShzV272KazeiUriage)
        allDataSet.Merge(Me.ShzV272KazeiShiire)
        ' From here on, a set that is Nothing is left out of the result, so clearing one of these
        ' properties drops its tables from the output instead of failing.
        If Me.Shz10PerT05x01x IsNot Nothing Then
            ' Tables without a primary key are appended rather than matched. If two sets each hold
            ' one row in a keyless table T, the result's T ends up with two rows.
            allDataSet.Merge(Me.Shz10PerT05x01x)
        End If
        If Me.Shz10PerT05x02x IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerT05x02x)
        End If
        If Me.Shz10PerT05x03x IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerT05x03x)
        End If
        If Me.Shz10PerFhyo1_1Ippan IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerFhyo1_1Ippan)
        End If
        If Me.Shz10PerFhyo1_2Ippan IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerFhyo1_2Ippan)
        End If
        If Me.Shz10PerFhyo2_1Ippan IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerFhyo2_1Ippan)
        End If
        If Me.Shz10PerFhyo2_2Ippan IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerFhyo2_2Ippan)
        End If
        ' A set cleared to Nothing contributes neither rows nor schema. Its tables are missing
        ' from the result unless another set defines a table of the same name.
        If Me.Shz10PerShinkokushoIppan IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerShinkokushoIppan)
        End If
        If Me.Shz10PerKazeihyojun IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerKazeihyojun)
        End If
        If Me.Shz10PerFhyo4_1Kani IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerFhyo4_1Kani)
        End If
        If Me.Shz10PerFhyo4_2Kani IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerFhyo4_2Kani)
        End If
        If Me.Shz10PerFhyo5_1Kani IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerFhyo5_1Kani)
        End If
        If Me.Shz10PerFhyo5_2Kani IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerFhyo5_2Kani)
        End If
        If Me.Shz10PerShinkokushoKani IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerShinkokushoKani)
        End If
        If Me.Shz10PerKazeiJigyo IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerKazeiJigyo)
        End If
        If Me.Shz10PerKazeiNogyo IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerKazeiNogyo)
        End If
        If Me.Shz10PerKazeiFudosan IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerKazeiFudosan)
        End If
        If Me.Shz10PerKazeiUriage IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerKazeiUriage)
        End If
        If Me.Shz10PerKazeiShiire IsNot Nothing Then
            allDataSet.Merge(Me.Shz10PerKazeiShiire)
        End If
        If Me.ShzVR030Fhyo1_3Ippan IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR030Fhyo1_3Ippan)
        End If
        If Me.ShzVR030Fhyo2_1Ippan IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR030Fhyo2_1Ippan)
        End If
        If Me.ShzVR030Fhyo2_2Ippan IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR030Fhyo2_2Ippan)
        End If
        If Me.ShzVR030Fhyo2_3Ippan IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR030Fhyo2_3Ippan)
        End If
        If Me.ShzVR030Fhyo4_3Kani IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR030Fhyo4_3Kani)
        End If
        If Me.ShzVR030Fhyo5_3Kani IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR030Fhyo5_3Kani)
        End If
        If Me.ShzVR051ShinkokushoIppan IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR051ShinkokushoIppan)
        End If
        If Me.ShzVR051ShinkokushoKani IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR051ShinkokushoKani)
        End If
        If Me.ShzVR051Fhyo2_1Ippan IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR051Fhyo2_1Ippan)
        End If
        If Me.ShzVR051Fhyo2_2Ippan IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR051Fhyo2_2Ippan)
        End If
        If Me.ShzVR051Fhyo2_3Ippan IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR051Fhyo2_3Ippan)
        End If
        If Me.ShzVR051Fhyo6 IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR051Fhyo6)
        End If
        If Me.ShzVR060KazeiJigyo IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR060KazeiJigyo)
        End If
        If Me.ShzVR060KazeiNogyo IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR060KazeiNogyo)
        End If
        If Me.ShzVR060KazeiFudosan IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR060KazeiFudosan)
        End If
        If Me.ShzVR060KazeiUriage IsNot Nothing Then
            allDataSet.Merge(Me.ShzVR060KazeiUriage)
        End If
        If Me.ShzVR060KazeiShiire IsNot Nothing Then
            ' As the final merge, this set decides the values of any primary-key row it shares
            ' with an earlier set's table of the same name. Moving a merge below this one changes
            ' which values survive.
            allDataSet.Merge(Me.ShzVR060KazeiShiire)
        End If
        ' Even when no set has rows, the result still carries the tables merged in from each set.
        Return allDataSet
    End Function

    ''' <summary>
    ''' 既定のインスタンスを生成する
    ''' </summary>
    Public Sub New()
        ' Every property gets its own fresh instance. Right after construction, FindDataSet
        ' returns a set for every listed name and the unchecked merges in GetAllDataSet have
        ' something to work on.
        Me.ShzKomonsakiInfo = New ShzKomonsakiInfoData
        ' The order of these assignments has no effect on the output of GetAllDataSet. Only the
        ' order of the Merge calls there decides which rows win.
        Me.ShzKomonsakiKeiriTantosha = New ShzKomonsakiKeiriTantoshaData
        Me.ShzBase = New ShzBaseData
        Me.ShzKanpuMeisaisho = New ShzKanpuMeisaishoData
        Me.ShzKanpuShisan = New ShzKanpuShisanData
        Me.ShzKanpuShiireKingaku = New ShzKanpuShiireKingakuData
        Me.ShzKanpuYushutsu = New ShzKanpuYushutsuData
        Me.Shz8perFhyo4Kani = New Shz8perFhyo4KaniData
        Me.Shz8perJigyoKazei = New Shz8perJigyoKazeiData
        Me.Shz8perNogyoKazei = New Shz8perNogyoKazeiData
        Me.Shz8perFudosanKazei = New Shz8perFudosanKazeiData
        Me.Shz8perKazeiUriage = New Shz8perKazeiUriageData
        Me.Shz8perKazeiShiire = New Shz8perKazeiShiireData
        Me.Shz6ShuFhyo5Kani = New Shz6ShuFhyo5KaniData
        ' Shz6ShuFhyo52Kani and ShzV272Fhyo22Ippan receive the types with "_2" in their names.
        ' Those type names are what FindDataSet expects as keys.
        Me.Shz6ShuFhyo52Kani = New Shz6ShuFhyo5_2KaniData
        Me.Shz6ShuShinkokushoKani = New Shz6ShuShinkokushoKaniData
        Me.ShzV272Fhyo1Ippan = New ShzV272Fhyo1IppanData
        Me.ShzV272Fhyo2Ippan = New ShzV272Fhyo2IppanData
        Me.ShzV272Fhyo22Ippan = New ShzV272Fhyo2_2IppanData
        Me.ShzV272ShinkokushoIppan = New ShzV272ShinkokushoIppanData
        Me.ShzV272TokuKazeiShiire = New ShzV272TokuKazeiShiireData
        Me.ShzV272JigyoKazei = New ShzV272JigyoKazeiData
        Me.ShzV272NogyoKazei = New ShzV272NogyoKazeiData
        Me.ShzV272FudosanKazei = New ShzV272FudosanKazeiData
        Me.ShzV272KazeiUriage = New ShzV272KazeiUriageData
        Me.ShzV272KazeiShiire = New ShzV272KazeiShiireData
        ' These sets get instances here too, even though GetAllDataSet and Dispose allow them to
        ' be Nothing. A caller may clear them later to leave them out.
        Me.Shz10PerT05x01x = New Shz10PerT05x01xData
        ' Every set in this group is created even if a caller will clear it. Until cleared, each
        ' one takes part in GetAllDataSet with the schema its type defines, even with no rows.
        Me.Shz10PerT05x02x = New Shz10PerT05x02xData
        Me.Shz10PerT05x03x = New Shz10PerT05x03xData
        Me.Shz10PerFhyo1_1Ippan = New Shz10PerFhyo1_1IppanData
        Me.Shz10PerFhyo1_2Ippan = New Shz10PerFhyo1_2IppanData
        Me.Shz10PerFhyo2_1Ippan = New Shz10PerFhyo2_1IppanData
        Me.Shz10PerFhyo2_2Ippan = New Shz10PerFhyo2_2IppanData
        Me.Shz10PerShinkokushoIppan = New Shz10PerShinkokushoIppanData
        Me.Shz10PerKazeihyojun = New Shz10PerKazeihyojunData
        Me.Shz10PerFhyo4_1Kani = New Shz10PerFhyo4_1KaniData
        Me.Shz10PerFhyo4_2Kani = New Shz10PerFhyo4_2KaniData
        Me.Shz10PerFhyo5_1Kani = New Shz10PerFhyo5_1KaniData
        Me.Shz10PerFhyo5_2Kani = New Shz10PerFhyo5_2KaniData
        Me.Shz10PerShinkokushoKani = New Shz10PerShinkokushoKaniData
        Me.Shz10PerKazeiJigyo = New Shz10PerKazeiJigyoData
        Me.Shz10PerKazeiNogyo = New Shz10PerKazeiNogyoData
        Me.Shz10PerKazeiFudosan = New Shz10PerKazeiFudosanData
        Me.Shz10PerKazeiUriage = New Shz10PerKazeiUriageData
        Me.Shz10PerKazeiShiire = New Shz10PerKazeiShiireData
        Me.ShzVR030Fhyo1_3Ippan = New ShzVR030Fhyo1_3IppanData
        Me.ShzVR030Fhyo2_1Ippan = New ShzVR030Fhyo2_1IppanData
        Me.ShzVR030Fhyo2_2Ippan = New ShzVR030Fhyo2_2IppanData
        Me.ShzVR030Fhyo2_3Ippan = New ShzVR030Fhyo2_3IppanData
        Me.ShzVR030Fhyo4_3Kani = New ShzVR030Fhyo4_3KaniData
        Me.ShzVR030Fhyo5_3Kani = New ShzVR030Fhyo5_3KaniData
        Me.ShzVR051ShinkokushoIppan = New ShzVR051ShinkokushoIppanData
        Me.ShzVR051ShinkokushoKani = New ShzVR051ShinkokushoKaniData
        Me.ShzVR051Fhyo2_1Ippan = New ShzVR051Fhyo2_1IppanData
        Me.ShzVR051Fhyo2_2Ippan = New ShzVR051Fhyo2_2IppanData
        Me.ShzVR051Fhyo2_3Ippan = New ShzVR051Fhyo2_3IppanData
        Me.ShzVR051Fhyo6 = New ShzVR051Fhyo6xData
        Me.ShzVR060KazeiJigyo = New ShzVR060KazeiJigyoData
        Me.ShzVR060KazeiNogyo = New ShzVR060KazeiNogyoData
        Me.ShzVR060KazeiFudosan = New ShzVR060KazeiFudosanData
        Me.ShzVR060KazeiUriage = New ShzVR060KazeiUriageData
        Me.ShzVR060KazeiShiire = New ShzVR060KazeiShiireData
    End Sub

    ''' <summary>
    ''' Each held set is released one by one, and a property that is Nothing is skipped, so any
    ''' property may have been cleared before this runs.
    ''' </summary>
    Public Sub Dispose()
        ' Dispose releases each set but does not set any property to Nothing. Afterwards
        ' FindDataSet still returns the same instances, and a second call to Dispose reaches them
        ' again.
        If Me.ShzKomonsakiInfo IsNot Nothing Then
            Me.ShzKomonsakiInfo.Dispose()
        End If
        If Me.ShzKomonsakiKeiriTantosha IsNot Nothing Then
            Me.ShzKomonsakiKeiriTantosha.Dispose()
        End If
        ' The Nothing checks also cover the sets that GetAllDataSet merges without a check.
        ' Dispose therefore runs to the end even where GetAllDataSet would have thrown.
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
        If Me.ShzV272KazeiShiire IsNot Nothing Then
            Me.ShzV272KazeiShiire.Dispose()
        End If
        ' From here on the checks guard the group that callers may clear. They match the checks in
        ' GetAllDataSet, so both methods skip the same Nothing properties.
        If Me.Shz10PerT05x01x IsNot Nothing Then
            Me.Shz10PerT05x01x.Dispose()
        End If
        If Me.Shz10PerT05x02x IsNot Nothing Then
            Me.Shz10PerT05x02x.Dispose()
        End If
        If Me.Shz10PerT05x03x IsNot Nothing Then
            Me.Shz10PerT05x03x.Dispose()
        End If
        If Me.Shz10PerFhyo1_1Ippan IsNot Nothing Then
            Me.Shz10PerFhyo1_1Ippan.Dispose()
        End If
        If Me.Shz10PerFhyo1_2Ippan IsNot Nothing Then
            Me.Shz10PerFhyo1_2Ippan.Dispose()
        End If
        If Me.Shz10PerFhyo2_1Ippan IsNot Nothing Then
            Me.Shz10PerFhyo2_1Ippan.Dispose()
        End If
        If Me.Shz10PerFhyo2_2Ippan IsNot Nothing Then
            Me.Shz10PerFhyo2_2Ippan.Dispose()
        End If
        If Me.Shz10PerShinkokushoIppan IsNot Nothing Then
            Me.Shz10PerShinkokushoIppan.Dispose()
        End If
        If Me.Shz10PerKazeihyojun IsNot Nothing Then
            Me.Shz10PerKazeihyojun.Dispose()
        End If
        If Me.Shz10PerFhyo4_1Kani IsNot Nothing Then
            Me.Shz10PerFhyo4_1Kani.Dispose()
        End If
        If Me.Shz10PerFhyo4_2Kani IsNot Nothing Then
            Me.Shz10PerFhyo4_2Kani.Dispose()
        End If
        If Me.Shz10PerFhyo5_1Kani IsNot Nothing Then
            Me.Shz10PerFhyo5_1Kani.Dispose()
        End If
        If Me.Shz10PerFhyo5_2Kani IsNot Nothing Then
            Me.Shz10PerFhyo5_2Kani.Dispose()
        End If
        If Me.Shz10PerShinkokushoKani IsNot Nothing Then
            Me.Shz10PerShinkokushoKani.Dispose()
        End If
        If Me.Shz10PerKazeiJigyo IsNot Nothing Then
            Me.Shz10PerKazeiJigyo.Dispose()
        End If
        If Me.Shz10PerKazeiNogyo IsNot Nothing Then
            Me.Shz10PerKazeiNogyo.Dispose()
        End If
        If Me.Shz10PerKazeiFudosan IsNot Nothing Then
            Me.Shz10PerKazeiFudosan.Dispose()
        End If
        If Me.Shz10PerKazeiUriage IsNot Nothing Then
            Me.Shz10PerKazeiUriage.Dispose()
        End If
        If Me.Shz10PerKazeiShiire IsNot Nothing Then
            Me.Shz10PerKazeiShiire.Dispose()
        End If
        If Me.ShzVR030Fhyo1_3Ippan IsNot Nothing Then
            Me.ShzVR030Fhyo1_3Ippan.Dispose()
        End If
        If Me.ShzVR030Fhyo2_1Ippan IsNot Nothing Then
            Me.ShzVR030Fhyo2_1Ippan.Dispose()
        End If
        If Me.ShzVR030Fhyo2_2Ippan IsNot Nothing Then
            Me.ShzVR030Fhyo2_2Ippan.Dispose()
        End If
        If Me.ShzVR030Fhyo2_3Ippan IsNot Nothing Then
            Me.ShzVR030Fhyo2_3Ippan.Dispose()
        End If
        If Me.ShzVR030Fhyo4_3Kani IsNot Nothing Then
            Me.ShzVR030Fhyo4_3Kani.Dispose()
        End If
        If Me.ShzVR030Fhyo5_3Kani IsNot Nothing Then
            Me.ShzVR030Fhyo5_3Kani.Dispose()
        End If
        If Me.ShzVR051ShinkokushoIppan IsNot Nothing Then
            Me.ShzVR051ShinkokushoIppan.Dispose()
        End If
        If Me.ShzVR051ShinkokushoKani IsNot Nothing Then
            Me.ShzVR051ShinkokushoKani.Dispose()
        End If
        If Me.ShzVR051Fhyo2_1Ippan IsNot Nothing Then
            Me.ShzVR051Fhyo2_1Ippan.Dispose()
        End If
        If Me.ShzVR051Fhyo2_2Ippan IsNot Nothing Then
            Me.ShzVR051Fhyo2_2Ippan.Dispose()
        End If
        If Me.ShzVR051Fhyo2_3Ippan IsNot Nothing Then
            Me.ShzVR051Fhyo2_3Ippan.Dispose()
        End If
        If Me.ShzVR051Fhyo6 IsNot Nothing Then
            ' This is the property whose type is ShzVR051Fhyo6xData. It is released like the rest,
            ' through the property name.
            Me.ShzVR051Fhyo6.Dispose()
        End If
        If Me.ShzVR060KazeiJigyo IsNot Nothing Then
            Me.ShzVR060KazeiJigyo.Dispose()
        End If
        If Me.ShzVR060KazeiNogyo IsNot Nothing Then
            Me.ShzVR060KazeiNogyo.Dispose()
        End If
        If Me.ShzVR060KazeiFudosan IsNot Nothing Then
            Me.ShzVR060KazeiFudosan.Dispose()
        End If
        If Me.ShzVR060KazeiUriage IsNot Nothing Then
            Me.ShzVR060KazeiUriage.Dispose()
        End If
        If Me.ShzVR060KazeiShiire IsNot Nothing Then
            ' A DataSet returned earlier by GetAllDataSet is a separate object built by Merge and
            ' is not released here. The caller that received it must dispose it.
            Me.ShzVR060KazeiShiire.Dispose()
        End If
    End Sub

End Class
