' Binds one form page to the first row of T_Shz8perFhyo2_2Ippan in CommonDS. ShowData copies the
' stored amounts and the taxable sales rate into text boxes, and SetData copies the box contents
' back into the same row. Most amounts pass straight through each box's DBValue. Those that carry
' a matching Kbn flag are instead handed to shzOverWriteControler on display, and on write-back
' their flag is saved from the box's IsOverWrite. The overWriteKbn field decides whether amounts
' 1B, 1C, 8B and 8C join that overwrite handling, and both methods test it the same way, so
' display and save stay in step.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Common.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Partial Public Class frmShz8PerFuhyo22
    Inherits frmShz8PerTreePageBase

#Region "プロパティ"
    ''' <summary>顧問先情報データの取得 </summary>
    Private ReadOnly Property ShzKomonsakiInfo() As ShzKomonsakiInfoData
        Get
            ' Each of these properties reads CommonDS on every access and caches nothing, so it
            ' returns whatever object CommonDS holds at that moment.
            Return CommonDS.ShzKomonsakiInfoData
        End Get
    End Property
    ''' <summary>基本データの取得 </summary>
    Private ReadOnly Property ShzBase() As ShzBaseData
        Get
            Return CommonDS.ShzBaseData
        End Get
    End Property
    ''' <summary>付表2（一般用）のデータの取得 </summary>
    Private ReadOnly Property Shz8perFhyo2Ippan() As Shz8perFhyo2IppanData
        Get
            Return CommonDS.Shz8perFhyo2Ippan
        End Get
    End Property
    ''' <summary>様式Ｎｏ.2-2 地方消費税の課税標準となる消費税額の計算書（一般用）</summary>
    Private Property Shz8perFhyo22Ippan() As Shz8perFhyo2_2IppanData
        Get
            Return CommonDS.Shz8perFhyo22Ippan
        End Get
        Set(ByVal value As Shz8perFhyo2_2IppanData)
            ' Replaces the object inside CommonDS itself. ShowData and SetData reach the data only
            ' through this property, so after a replacement they work on the new object's row 0.
            CommonDS.Shz8perFhyo22Ippan = value
        End Set
    End Property
    ''' <summary>消費税申告書（一般用）のデータの取得 </summary>
    Private ReadOnly Property Shz8perShinkokushoIppan() As Shz8perShinkokushoIppanData
        Get
            Return CommonDS.Shz8perShinkokushoIppan
        End Get
    End Property

#End Region


#Region "ShowData"
    ''' <summary>
    ''' Overrides the base page's ShowData. It reads only row 0 of the table, so the table must
    ''' already hold at least one row before this is called.
    ''' </summary>
    Friend Overrides Sub ShowData()
        ' DBからのデータを画面に表示する
        With Shz8perFhyo22Ippan.T_Shz8perFhyo2_2Ippan.Item(0)
            Me.txtFhyo22Kingaku1A.DBValue = .NFhyo2_2Kingaku1A

            ' When overWriteKbn is True, amounts 1B, 1C, 8B and 8C get the same overwrite handling
            ' as rows 9, 20 and 21 and the rate. When it is False they are plain values, and their
            ' Kbn flags are neither shown here nor saved in SetData.
            If Me.overWriteKbn = True Then
                ' Each Add call hands over the box, the stored amount twice and its Kbn flag. The
                ' controller, rather than a direct DBValue assignment, then fills the box.
                Me.shzOverWriteControler.Add(Me.txtFhyo22Kingaku1B, .NFhyo2_2Kingaku1B, .NFhyo2_2Kingaku1B, .NFhyo2_2Kingaku1BKbn)
                Me.shzOverWriteControler.Add(Me.txtFhyo22Kingaku1C, .NFhyo2_2Kingaku1C, .NFhyo2_2Kingaku1C, .NFhyo2_2Kingaku1CKbn)
                Me.shzOverWriteControler.Add(Me.txtFhyo22Kingaku8B, .NFhyo2_2Kingaku8B, .NFhyo2_2Kingaku8B, .NFhyo2_2Kingaku8BKbn)
                Me.shzOverWriteControler.Add(Me.txtFhyo22Kingaku8C, .NFhyo2_2Kingaku8C, .NFhyo2_2Kingaku8C, .NFhyo2_2Kingaku8CKbn)
            Else
                Me.txtFhyo22Kingaku1B.DBValue = .NFhyo2_2Kingaku1B
                Me.txtFhyo22Kingaku1C.DBValue = .NFhyo2_2Kingaku1C
                Me.txtFhyo22Kingaku8B.DBValue = .NFhyo2_2Kingaku8B
                Me.txtFhyo22Kingaku8C.DBValue = .NFhyo2_2Kingaku8C
            End If

            ' Column D amounts for rows 1 to 7 are plain assignments with no overwrite flag
            ' attached.
            Me.txtFhyo22Kingaku1D.DBValue = .NFhyo2_2Kingaku1D
            Me.txtFhyo22Kingaku2D.DBValue = .NFhyo2_2Kingaku2D
            Me.txtFhyo22Kingaku3D.DBValue = .NFhyo2_2Kingaku3D
            Me.txtFhyo22Kingaku4D.DBValue = .NFhyo2_2Kingaku4D
            Me.txtFhyo22Kingaku5D.DBValue = .NFhyo2_2Kingaku5D
            Me.txtFhyo22Kingaku6D.DBValue = .NFhyo2_2Kingaku6D
            Me.txtFhyo22Kingaku7D.DBValue = .NFhyo2_2Kingaku7D
            ' The taxable sales rate is registered with the controller whatever overWriteKbn says.
            ' Its flag NKazeiUriageRateKbn is likewise saved back unconditionally in SetData.
            Me.shzOverWriteControler.Add(Me.txtKazeiUriageRate, .NKazeiUriageRate, .NKazeiUriageRate, .NKazeiUriageRateKbn)
            Me.txtFhyo22Kingaku8A.DBValue = .NFhyo2_2Kingaku8A
            Me.txtFhyo22Kingaku8D.DBValue = .NFhyo2_2Kingaku8D

            ' Row 9 columns A to C are overwritable, while 9D is a plain value. Rows 20 and 21
            ' below follow the same pattern.
            Me.shzOverWriteControler.Add(Me.txtFhyo22Kingaku9A, .NFhyo2_2Kingaku9A, .NFhyo2_2Kingaku9A, .NFhyo2_2Kingaku9AKbn)
            Me.shzOverWriteControler.Add(Me.txtFhyo22Kingaku9B, .NFhyo2_2Kingaku9B, .NFhyo2_2Kingaku9B, .NFhyo2_2Kingaku9BKbn)
            Me.shzOverWriteControler.Add(Me.txtFhyo22Kingaku9C, .NFhyo2_2Kingaku9C, .NFhyo2_2Kingaku9C, .NFhyo2_2Kingaku9CKbn)
            Me.txtFhyo22Kingaku9D.DBValue = .NFhyo2_2Kingaku9D
            ' Rows 10 to 19 and row 22 are plain assignments in all four columns.
            Me.txtFhyo22Kingaku10A.DBValue = .NFhyo2_2Kingaku10A
            Me.txtFhyo22Kingaku10B.DBValue = .NFhyo2_2Kingaku10B
            Me.txtFhyo22Kingaku10C.DBValue = .NFhyo2_2Kingaku10C
            Me.txtFhyo22Kingaku10D.DBValue = .NFhyo2_2Kingaku10D
            Me.txtFhyo22Kingaku11A.DBValue = .NFhyo2_2Kingaku11A
            Me.txtFhyo22Kingaku11B.DBValue = .NFhyo2_2Kingaku11B
            Me.txtFhyo22Kingaku11C.DBValue = .NFhyo2_2Kingaku11C
            Me.txtFhyo22Kingaku11D.DBValue = .NFhyo2_2Kingaku11D
            Me.txtFhyo22Kingaku12A.DBValue = .NFhyo2_2Kingaku12A
            Me.txtFhyo22Kingaku12B.DBValue = .NFhyo2_2Kingaku12B
            Me.txtFhyo22Kingaku12C.DBValue = .NFhyo2_2Kingaku12C
            Me.txtFhyo22Kingaku12D.DBValue = .NFhyo2_2Kingaku12D
            Me.txtFhyo22Kingaku13A.DBValue = .NFhyo2_2Kingaku13A
            Me.txtFhyo22Kingaku13B.DBValue = .NFhyo2_2Kingaku13B
            Me.txtFhyo22Kingaku13C.DBValue = .NFhyo2_2Kingaku13C
            Me.txtFhyo22Kingaku13D.DBValue = .NFhyo2_2Kingaku13D
            Me.txtFhyo22Kingaku14A.DBValue = .NFhyo2_2Kingaku14A
            Me.txtFhyo22Kingaku14B.DBValue = .NFhyo2_2Kingaku14B
            Me.txtFhyo22Kingaku14C.DBValue = .NFhyo2_2Kingaku14C
            Me.txtFhyo22Kingaku14D.DBValue = .NFhyo2_2Kingaku14D
            Me.txtFhyo22Kingaku15A.DBValue = .NFhyo2_2Kingaku15A
            Me.txtFhyo22Kingaku15B.DBValue = .NFhyo2_2Kingaku15B
            Me.txtFhyo22Kingaku15C.DBValue = .NFhyo2_2Kingaku15C
            Me.txtFhyo22Kingaku15D.DBValue = .NFhyo2_2Kingaku15D
            Me.txtFhyo22Kingaku16A.DBValue = .NFhyo2_2Kingaku16A
            Me.txtFhyo22Kingaku16B.DBValue = .NFhyo2_2Kingaku16B
            Me.txtFhyo22Kingaku16C.DBValue = .NFhyo2_2Kingaku16C
            Me.txtFhyo22Kingaku16D.DBValue = .NFhyo2_2Kingaku16D
            Me.txtFhyo22Kingaku17A.DBValue = .NFhyo2_2Kingaku17A
            Me.txtFhyo22Kingaku17B.DBValue = .NFhyo2_2Kingaku17B
            Me.txtFhyo22Kingaku17C.DBValue = .NFhyo2_2Kingaku17C
            Me.txtFhyo22Kingaku17D.DBValue = .NFhyo2_2Kingaku17D
            Me.txtFhyo22Kingaku18A.DBValue = .NFhyo2_2Kingaku18A
            Me.txtFhyo22Kingaku18B.DBValue = .NFhyo2_2Kingaku18B
            Me.txtFhyo22Kingaku18C.DBValue = .NFhyo2_2Kingaku18C
            Me.txtFhyo22Kingaku18D.DBValue = .NFhyo2_2Kingaku18D
            Me.txtFhyo22Kingaku19A.DBValue = .NFhyo2_2Kingaku19A
            Me.txtFhyo22Kingaku19B.DBValue = .NFhyo2_2Kingaku19B
            Me.txtFhyo22Kingaku19C.DBValue = .NFhyo2_2Kingaku19C
            Me.txtFhyo22Kingaku19D.DBValue = .NFhyo2_2Kingaku19D
            Me.shzOverWriteControler.Add(Me.txtFhyo22Kingaku20A, .NFhyo2_2Kingaku20A, .NFhyo2_2Kingaku20A, .NFhyo2_2Kingaku20AKbn)
            Me.shzOverWriteControler.Add(Me.txtFhyo22Kingaku20B, .NFhyo2_2Kingaku20B, .NFhyo2_2Kingaku20B, .NFhyo2_2Kingaku20BKbn)
            Me.shzOverWriteControler.Add(Me.txtFhyo22Kingaku20C, .NFhyo2_2Kingaku20C, .NFhyo2_2Kingaku20C, .NFhyo2_2Kingaku20CKbn)
            Me.txtFhyo22Kingaku20D.DBValue = .NFhyo2_2Kingaku20D
            Me.shzOverWriteControler.Add(Me.txtFhyo22Kingaku21A, .NFhyo2_2Kingaku21A, .NFhyo2_2Kingaku21A, .NFhyo2_2Kingaku21AKbn)
            Me.shzOverWriteControler.Add(Me.txtFhyo22Kingaku21B, .NFhyo2_2Kingaku21B, .NFhyo2_2Kingaku21B, .NFhyo2_2Kingaku21BKbn)
            Me.shzOverWriteControler.Add(Me.txtFhyo22Kingaku21C, .NFhyo2_2Kingaku21C, .NFhyo2_2Kingaku21C, .NFhyo2_2Kingaku21CKbn)
            Me.txtFhyo22Kingaku21D.DBValue = .NFhyo2_2Kingaku21D
            Me.txtFhyo22Kingaku22A.DBValue = .NFhyo2_2Kingaku22A
            Me.txtFhyo22Kingaku22B.DBValue = .NFhyo2_2Kingaku22B
            Me.txtFhyo22Kingaku22C.DBValue = .NFhyo2_2Kingaku22C
            Me.txtFhyo22Kingaku22D.DBValue = .NFhyo2_2Kingaku22D
        End With

        ' Runs only after every box and every controller registration for this row has been
        ' filled, so it works from the values just loaded.
        SetEnabledControl()
    End Sub
#End Region

#Region "SetData"
    ''' <summary>
    ''' Reverse of ShowData, writing into the same row 0. It writes back only part of what ShowData
    ''' shows. Amounts 1D, 4D, 5D, 7D, 8D, 9D, 10D and 11D, all of row 12, and 18D to 22D are not
    ''' assigned, so the row keeps its existing values for them whatever the boxes hold.
    ''' </summary>
    Friend Overrides Sub SetData()
        ' コントロールの内容をデータセットに書き戻す
        With Shz8perFhyo22Ippan.T_Shz8perFhyo2_2Ippan.Item(0)
            .NFhyo2_2Kingaku1A = Me.txtFhyo22Kingaku1A.DBValue

            ' The 1B and 1C amounts are saved whatever overWriteKbn is. Only their flags depend on
            ' it, further down.
            .NFhyo2_2Kingaku1B = Me.txtFhyo22Kingaku1B.DBValue
            .NFhyo2_2Kingaku1C = Me.txtFhyo22Kingaku1C.DBValue
            .NFhyo2_2Kingaku2D = Me.txtFhyo22Kingaku2D.DBValue
            .NFhyo2_2Kingaku3D = Me.txtFhyo22Kingaku3D.DBValue

            .NFhyo2_2Kingaku6D = Me.txtFhyo22Kingaku6D.DBValue
            ' The rate and its flag are saved together. The flag comes from the box's IsOverWrite,
            ' and that stored state is what ShowData later passes to the controller.
            .NKazeiUriageRate = Me.txtKazeiUriageRate.DBValue
            .NKazeiUriageRateKbn = Me.txtKazeiUriageRate.IsOverWrite
            .NFhyo2_2Kingaku8A = Me.txtFhyo22Kingaku8A.DBValue
            .NFhyo2_2Kingaku8B = Me.txtFhyo22Kingaku8B.DBValue
            .NFhyo2_2Kingaku8C = Me.txtFhyo22Kingaku8C.DBValue
            ' Every row that ShowData always registers with the controller (9, 20 and 21, columns
            ' A to C) pairs its amount here with a Kbn flag taken from IsOverWrite.
            .NFhyo2_2Kingaku9A = Me.txtFhyo22Kingaku9A.DBValue
            .NFhyo2_2Kingaku9AKbn = Me.txtFhyo22Kingaku9A.IsOverWrite
            .NFhyo2_2Kingaku9B = Me.txtFhyo22Kingaku9B.DBValue
            .NFhyo2_2Kingaku9BKbn = Me.txtFhyo22Kingaku9B.IsOverWrite
            .NFhyo2_2Kingaku9C = Me.txtFhyo22Kingaku9C.DBValue
            .NFhyo2_2Kingaku9CKbn = Me.txtFhyo22Kingaku9C.IsOverWrite
            .NFhyo2_2Kingaku10A = Me.txtFhyo22Kingaku10A.DBValue
            .NFhyo2_2Kingaku10B = Me.txtFhyo22Kingaku10B.DBValue
            .NFhyo2_2Kingaku10C = Me.txtFhyo22Kingaku10C.DBValue
            .NFhyo2_2Kingaku11A = Me.txtFhyo22Kingaku11A.DBValue
            .NFhyo2_2Kingaku11B = Me.txtFhyo22Kingaku11B.DBValue
            .NFhyo2_2Kingaku11C = Me.txtFhyo22Kingaku11C.DBValue
            .NFhyo2_2Kingaku13A = Me.txtFhyo22Kingaku13A.DBValue
            .NFhyo2_2Kingaku13B = Me.txtFhyo22Kingaku13B.DBValue
            .NFhyo2_2Kingaku13C = Me.txtFhyo22Kingaku13C.DBValue
            .NFhyo2_2Kingaku13D = Me.txtFhyo22Kingaku13D.DBValue
            .NFhyo2_2Kingaku14A = Me.txtFhyo22Kingaku14A.DBValue
            .NFhyo2_2Kingaku14B = Me.txtFhyo22Kingaku14B.DBValue
            .NFhyo2_2Kingaku14C = Me.txtFhyo22Kingaku14C.DBValue
            .NFhyo2_2Kingaku14D = Me.txtFhyo22Kingaku14D.DBValue
            .NFhyo2_2Kingaku15A = Me.txtFhyo22Kingaku15A.DBValue
            .NFhyo2_2Kingaku15B = Me.txtFhyo22Kingaku15B.DBValue
            .NFhyo2_2Kingaku15C = Me.txtFhyo22Kingaku15C.DBValue
            .NFhyo2_2Kingaku15D = Me.txtFhyo22Kingaku15D.DBValue
            .NFhyo2_2Kingaku16A = Me.txtFhyo22Kingaku16A.DBValue
            .NFhyo2_2Kingaku16B = Me.txtFhyo22Kingaku16B.DBValue
            .NFhyo2_2Kingaku16C = Me.txtFhyo22Kingaku16C.DBValue
            .NFhyo2_2Kingaku16D = Me.txtFhyo22Kingaku16D.DBValue
            .NFhyo2_2Kingaku17A = Me.txtFhyo22Kingaku17A.DBValue
            .NFhyo2_2Kingaku17B = Me.txtFhyo22Kingaku17B.DBValue
            .NFhyo2_2Kingaku17C = Me.txtFhyo22Kingaku17C.DBValue
            .NFhyo2_2Kingaku17D = Me.txtFhyo22Kingaku17D.DBValue
            .NFhyo2_2Kingaku18A = Me.txtFhyo22Kingaku18A.DBValue
            .NFhyo2_2Kingaku18B = Me.txtFhyo22Kingaku18B.DBValue
            .NFhyo2_2Kingaku18C = Me.txtFhyo22Kingaku18C.DBValue
            .NFhyo2_2Kingaku19A = Me.txtFhyo22Kingaku19A.DBValue
            .NFhyo2_2Kingaku19B = Me.txtFhyo22Kingaku19B.DBValue
            .NFhyo2_2Kingaku19C = Me.txtFhyo22Kingaku19C.DBValue
            .NFhyo2_2Kingaku20A = Me.txtFhyo22Kingaku20A.DBValue
            .NFhyo2_2Kingaku20AKbn = Me.txtFhyo22Kingaku20A.IsOverWrite
            .NFhyo2_2Kingaku20B = Me.txtFhyo22Kingaku20B.DBValue
            .NFhyo2_2Kingaku20BKbn = Me.txtFhyo22Kingaku20B.IsOverWrite
            .NFhyo2_2Kingaku20C = Me.txtFhyo22Kingaku20C.DBValue
            .NFhyo2_2Kingaku20CKbn = Me.txtFhyo22Kingaku20C.IsOverWrite
            .NFhyo2_2Kingaku21A = Me.txtFhyo22Kingaku21A.DBValue
            .NFhyo2_2Kingaku21AKbn = Me.txtFhyo22Kingaku21A.IsOverWrite
            .NFhyo2_2Kingaku21B = Me.txtFhyo22Kingaku21B.DBValue
            .NFhyo2_2Kingaku21BKbn = Me.txtFhyo22Kingaku21B.IsOverWrite
            .NFhyo2_2Kingaku21C = Me.txtFhyo22Kingaku21C.DBValue
            .NFhyo2_2Kingaku21CKbn = Me.txtFhyo22Kingaku21C.IsOverWrite
            .NFhyo2_2Kingaku22A = Me.txtFhyo22Kingaku22A.DBValue
            .NFhyo2_2Kingaku22B = Me.txtFhyo22Kingaku22B.DBValue
            .NFhyo2_2Kingaku22C = Me.txtFhyo22Kingaku22C.DBValue
            ' Mirrors the overWriteKbn test in ShowData. The 1B, 1C, 8B and 8C flags are written
            ' only when those boxes were registered with the controller. When the field is False
            ' the stored flags stay unchanged, while the amounts themselves were already saved
            ' above in both cases.
            If Me.overWriteKbn = True Then
                .NFhyo2_2Kingaku1BKbn = Me.txtFhyo22Kingaku1B.IsOverWrite
                .NFhyo2_2Kingaku1CKbn = Me.txtFhyo22Kingaku1C.IsOverWrite
                .NFhyo2_2Kingaku8BKbn = Me.txtFhyo22Kingaku8B.IsOverWrite
                .NFhyo2_2Kingaku8CKbn = Me.txtFhyo22Kingaku8C.IsOverWrite
            End If

        End With
    End Sub
#End Region


End Class
