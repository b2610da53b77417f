Imports Jalnorex.Ixvorio.Framework.BaseClass.Utility
Imports Jalnorex.Ixvorio.Framework.Common.MessageManager
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005.ConstantValues
Imports Jalnorex.Ixvorio.Shz.Common.Data
Imports Jalnorex.Ixvorio.Shz.BusinessLogic2005.Utility


Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region " MemberVariables "

#End Region

#Region " Privatな納付税額票２の２データをセットする "
    Private Sub Set8PerFuhyo22DataFromV272Fhyo22()

        Dim shz8perFuhyo22Row As Shz8perFhyo2_2IppanData.T_Shz8perFhyo2_2IppanRow
        Dim shzV272Fhyo22Row As ShzV272Fhyo2_2IppanData.T_ShzV272Fhyo2_2IppanRow
        ' Only row 0 of each table is used. Both tables must already hold a row, or the indexer
        ' throws before anything is written.
        shzV272Fhyo22Row = Me.dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0)
        shz8perFuhyo22Row = Me.dataResultDs.Shz8perFhyo22Ippan.T_Shz8perFhyo2_2Ippan(0)
        ' The ID fields are copied first so the target row carries the same keys as its source.
        shz8perFuhyo22Row.NJimushoID = shzV272Fhyo22Row.NJimushoID
        shz8perFuhyo22Row.NNaibuID = shzV272Fhyo22Row.NNaibuID
        shz8perFuhyo22Row.NFhyo2_2Kingaku1A = shzV272Fhyo22Row.NFhyo2_2Kingaku1A
        shz8perFuhyo22Row.NFhyo2_2Kingaku1AKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku1AKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku1B = shzV272Fhyo22Row.NFhyo2_2Kingaku1B
        shz8perFuhyo22Row.NFhyo2_2Kingaku1BKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku1BKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku1C = shzV272Fhyo22Row.NFhyo2_2Kingaku1C
        shz8perFuhyo22Row.NFhyo2_2Kingaku1CKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku1CKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku1D = shzV272Fhyo22Row.NFhyo2_2Kingaku1D
        shz8perFuhyo22Row.NFhyo2_2Kingaku2D = shzV272Fhyo22Row.NFhyo2_2Kingaku2D
        shz8perFuhyo22Row.NFhyo2_2Kingaku3D = shzV272Fhyo22Row.NFhyo2_2Kingaku3D
        shz8perFuhyo22Row.NFhyo2_2Kingaku4D = shzV272Fhyo22Row.NFhyo2_2Kingaku4D
        shz8perFuhyo22Row.NFhyo2_2Kingaku5D = shzV272Fhyo22Row.NFhyo2_2Kingaku5D
        shz8perFuhyo22Row.NFhyo2_2Kingaku6D = shzV272Fhyo22Row.NFhyo2_2Kingaku6D
        shz8perFuhyo22Row.NFhyo2_2Kingaku7D = shzV272Fhyo22Row.NFhyo2_2Kingaku7D
        shz8perFuhyo22Row.NKazeiUriageRate = shzV272Fhyo22Row.NKazeiUriageRate
        shz8perFuhyo22Row.NKazeiUriageRateKbn = shzV272Fhyo22Row.NKazeiUriageRateKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku8A = shzV272Fhyo22Row.NFhyo2_2Kingaku8A
        shz8perFuhyo22Row.NFhyo2_2Kingaku8AKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku8AKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku8B = shzV272Fhyo22Row.NFhyo2_2Kingaku8B
        shz8perFuhyo22Row.NFhyo2_2Kingaku8BKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku8BKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku8C = shzV272Fhyo22Row.NFhyo2_2Kingaku8C
        shz8perFuhyo22Row.NFhyo2_2Kingaku8CKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku8CKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku8D = shzV272Fhyo22Row.NFhyo2_2Kingaku8D
        shz8perFuhyo22Row.NFhyo2_2Kingaku9A = shzV272Fhyo22Row.NFhyo2_2Kingaku9A
        shz8perFuhyo22Row.NFhyo2_2Kingaku9AKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku9AKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku9B = shzV272Fhyo22Row.NFhyo2_2Kingaku9B
        shz8perFuhyo22Row.NFhyo2_2Kingaku9BKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku9BKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku9C = shzV272Fhyo22Row.NFhyo2_2Kingaku9C
        shz8perFuhyo22Row.NFhyo2_2Kingaku9CKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku9CKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku9D = shzV272Fhyo22Row.NFhyo2_2Kingaku9D
        shz8perFuhyo22Row.NFhyo2_2Kingaku10A = shzV272Fhyo22Row.NFhyo2_2Kingaku12A
        shz8perFuhyo22Row.NFhyo2_2Kingaku10B = shzV272Fhyo22Row.NFhyo2_2Kingaku12B
        shz8perFuhyo22Row.NFhyo2_2Kingaku10C = shzV272Fhyo22Row.NFhyo2_2Kingaku12C
        shz8perFuhyo22Row.NFhyo2_2Kingaku10D = shzV272Fhyo22Row.NFhyo2_2Kingaku12D
        shz8perFuhyo22Row.NFhyo2_2Kingaku11A = shzV272Fhyo22Row.NFhyo2_2Kingaku13A
        shz8perFuhyo22Row.NFhyo2_2Kingaku11B = shzV272Fhyo22Row.NFhyo2_2Kingaku13B
        shz8perFuhyo22Row.NFhyo2_2Kingaku11C = shzV272Fhyo22Row.NFhyo2_2Kingaku13C
        shz8perFuhyo22Row.NFhyo2_2Kingaku11D = shzV272Fhyo22Row.NFhyo2_2Kingaku13D
        shz8perFuhyo22Row.NFhyo2_2Kingaku12A = shzV272Fhyo22Row.NFhyo2_2Kingaku14A
        shz8perFuhyo22Row.NFhyo2_2Kingaku12B = shzV272Fhyo22Row.NFhyo2_2Kingaku14B
        shz8perFuhyo22Row.NFhyo2_2Kingaku12C = shzV272Fhyo22Row.NFhyo2_2Kingaku14C
        shz8perFuhyo22Row.NFhyo2_2Kingaku12D = shzV272Fhyo22Row.NFhyo2_2Kingaku14D
        shz8perFuhyo22Row.NFhyo2_2Kingaku13A = shzV272Fhyo22Row.NFhyo2_2Kingaku15A
        shz8perFuhyo22Row.NFhyo2_2Kingaku13B = shzV272Fhyo22Row.NFhyo2_2Kingaku15B
        shz8perFuhyo22Row.NFhyo2_2Kingaku13C = shzV272Fhyo22Row.NFhyo2_2Kingaku15C
        shz8perFuhyo22Row.NFhyo2_2Kingaku13D = shzV272Fhyo22Row.NFhyo2_2Kingaku15D
        shz8perFuhyo22Row.NFhyo2_2Kingaku14A = shzV272Fhyo22Row.NFhyo2_2Kingaku16A
        shz8perFuhyo22Row.NFhyo2_2Kingaku14B = shzV272Fhyo22Row.NFhyo2_2Kingaku16B
        shz8perFuhyo22Row.NFhyo2_2Kingaku14C = shzV272Fhyo22Row.NFhyo2_2Kingaku16C
        shz8perFuhyo22Row.NFhyo2_2Kingaku14D = shzV272Fhyo22Row.NFhyo2_2Kingaku16D
        shz8perFuhyo22Row.NFhyo2_2Kingaku15A = shzV272Fhyo22Row.NFhyo2_2Kingaku17A
        shz8perFuhyo22Row.NFhyo2_2Kingaku15B = shzV272Fhyo22Row.NFhyo2_2Kingaku17B
        shz8perFuhyo22Row.NFhyo2_2Kingaku15C = shzV272Fhyo22Row.NFhyo2_2Kingaku17C
        shz8perFuhyo22Row.NFhyo2_2Kingaku15D = shzV272Fhyo22Row.NFhyo2_2Kingaku17D
        shz8perFuhyo22Row.NFhyo2_2Kingaku16A = shzV272Fhyo22Row.NFhyo2_2Kingaku18A
        shz8perFuhyo22Row.NFhyo2_2Kingaku16B = shzV272Fhyo22Row.NFhyo2_2Kingaku18B
        shz8perFuhyo22Row.NFhyo2_2Kingaku16C = shzV272Fhyo22Row.NFhyo2_2Kingaku18C
        shz8perFuhyo22Row.NFhyo2_2Kingaku16D = shzV272Fhyo22Row.NFhyo2_2Kingaku18D
        shz8perFuhyo22Row.NFhyo2_2Kingaku17A = shzV272Fhyo22Row.NFhyo2_2Kingaku19A
        shz8perFuhyo22Row.NFhyo2_2Kingaku17B = shzV272Fhyo22Row.NFhyo2_2Kingaku19B
        shz8perFuhyo22Row.NFhyo2_2Kingaku17C = shzV272Fhyo22Row.NFhyo2_2Kingaku19C
        shz8perFuhyo22Row.NFhyo2_2Kingaku17D = shzV272Fhyo22Row.NFhyo2_2Kingaku19D
        shz8perFuhyo22Row.NFhyo2_2Kingaku18A = shzV272Fhyo22Row.NFhyo2_2Kingaku20A
        shz8perFuhyo22Row.NFhyo2_2Kingaku18B = shzV272Fhyo22Row.NFhyo2_2Kingaku20B
        shz8perFuhyo22Row.NFhyo2_2Kingaku18C = shzV272Fhyo22Row.NFhyo2_2Kingaku20C
        shz8perFuhyo22Row.NFhyo2_2Kingaku18D = shzV272Fhyo22Row.NFhyo2_2Kingaku20D
        shz8perFuhyo22Row.NFhyo2_2Kingaku19A = shzV272Fhyo22Row.NFhyo2_2Kingaku21A
        shz8perFuhyo22Row.NFhyo2_2Kingaku19B = shzV272Fhyo22Row.NFhyo2_2Kingaku21B
        shz8perFuhyo22Row.NFhyo2_2Kingaku19C = shzV272Fhyo22Row.NFhyo2_2Kingaku21C
        shz8perFuhyo22Row.NFhyo2_2Kingaku19D = shzV272Fhyo22Row.NFhyo2_2Kingaku21D
        shz8perFuhyo22Row.NFhyo2_2Kingaku20A = shzV272Fhyo22Row.NFhyo2_2Kingaku22A
        shz8perFuhyo22Row.NFhyo2_2Kingaku20AKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku22AKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku20B = shzV272Fhyo22Row.NFhyo2_2Kingaku22B
        shz8perFuhyo22Row.NFhyo2_2Kingaku20BKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku22BKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku20C = shzV272Fhyo22Row.NFhyo2_2Kingaku22C
        shz8perFuhyo22Row.NFhyo2_2Kingaku20CKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku22CKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku20D = shzV272Fhyo22Row.NFhyo2_2Kingaku22D
        shz8perFuhyo22Row.NFhyo2_2Kingaku21A = shzV272Fhyo22Row.NFhyo2_2Kingaku23A
        shz8perFuhyo22Row.NFhyo2_2Kingaku21AKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku23AKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku21B = shzV272Fhyo22Row.NFhyo2_2Kingaku23B
        shz8perFuhyo22Row.NFhyo2_2Kingaku21BKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku23BKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku21C = shzV272Fhyo22Row.NFhyo2_2Kingaku23C
        shz8perFuhyo22Row.NFhyo2_2Kingaku21CKbn = shzV272Fhyo22Row.NFhyo2_2Kingaku23CKbn
        shz8perFuhyo22Row.NFhyo2_2Kingaku21D = shzV272Fhyo22Row.NFhyo2_2Kingaku23D
        shz8perFuhyo22Row.NFhyo2_2Kingaku22A = shzV272Fhyo22Row.NFhyo2_2Kingaku24A
        shz8perFuhyo22Row.NFhyo2_2Kingaku22B = shzV272Fhyo22Row.NFhyo2_2Kingaku24B
        shz8perFuhyo22Row.NFhyo2_2Kingaku22C = shzV272Fhyo22Row.NFhyo2_2Kingaku24C
        shz8perFuhyo22Row.NFhyo2_2Kingaku22D = shzV272Fhyo22Row.NFhyo2_2Kingaku24D
    End Sub
#End Region

#Region " Privateなv27.2納付税額票２データから納付税額票２の２データをセットする"
    ''' <summary>
    ''' Builds the v27.2 attachment 2-2 row from the single-column v27.2 attachment 2 row. Line
    ''' numbers match one to one. Each sheet 2 amount and its flag go into column C of the same
    ''' line, and the other columns are cleared. userContext is used only by the clear call.
    ''' </summary>
    Private Sub SetV272Fhyo22DataFromV272Fhyo2(ByVal userContext As UserContextData)

        ' This clear runs before any field of the 2-2 row is written.
        Me.ClearV272Fhyo1IppanData(userContext)

        Dim shzV272Fhyo2Row As ShzV272Fhyo2IppanData.T_ShzV272Fhyo2IppanRow
        Dim shzV272Fhyo22Row As ShzV272Fhyo2_2IppanData.T_ShzV272Fhyo2_2IppanRow
        ' As above, row 0 of both tables must exist.
        shzV272Fhyo2Row = Me.dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0)
        shzV272Fhyo22Row = Me.dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0)
        ' Only the two ID fields are copied from sheet 2. These keep the 2-2 row keyed to the same
        ' record before any amount is written.
        shzV272Fhyo22Row.NJimushoID = shzV272Fhyo2Row.NJimushoID
        shzV272Fhyo22Row.NNaibuID = shzV272Fhyo2Row.NNaibuID
        ' A and B have no counterpart in sheet 2. Each amount is set to DBNull and its flag forced
        ' to False, so no value from an earlier conversion survives in those cells.
        shzV272Fhyo22Row.SetFhyo2_2Kingaku1ANull()
        shzV272Fhyo22Row.Fhyo2_2Kingaku1AKbn = False
        shzV272Fhyo22Row.SetFhyo2_2Kingaku1BNull()
        shzV272Fhyo22Row.Fhyo2_2Kingaku1BKbn = False

        shzV272Fhyo22Row.NFhyo2_2Kingaku1C = shzV272Fhyo2Row.NFhyo2Kingaku1
        shzV272Fhyo22Row.NFhyo2_2Kingaku1CKbn = shzV272Fhyo2Row.NFhyo2Kingaku1Kbn
        ' D is cleared for every line that takes its value in C. A total therefore never appears
        ' in two columns of one line.
        shzV272Fhyo22Row.SetFhyo2_2Kingaku1DNull()

        shzV272Fhyo22Row.NFhyo2_2Kingaku2D = shzV272Fhyo2Row.NFhyo2Kingaku2
        shzV272Fhyo22Row.NFhyo2_2Kingaku3D = shzV272Fhyo2Row.NFhyo2Kingaku3
        shzV272Fhyo22Row.NFhyo2_2Kingaku4D = shzV272Fhyo2Row.NFhyo2Kingaku4
        shzV272Fhyo22Row.NFhyo2_2Kingaku5D = shzV272Fhyo2Row.NFhyo2Kingaku5
        shzV272Fhyo22Row.NFhyo2_2Kingaku6D = shzV272Fhyo2Row.NFhyo2Kingaku6
        shzV272Fhyo22Row.NFhyo2_2Kingaku7D = shzV272Fhyo2Row.NFhyo2Kingaku7
        ' The taxable sales rate and its flag are copied across without any conversion.
        shzV272Fhyo22Row.NKazeiUriageRate = shzV272Fhyo2Row.NKazeiUriageRate
        shzV272Fhyo22Row.NKazeiUriageRateKbn = shzV272Fhyo2Row.NKazeiUriageRateKbn
        shzV272Fhyo22Row.SetFhyo2_2Kingaku8ANull()
        shzV272Fhyo22Row.Fhyo2_2Kingaku8AKbn = False
        shzV272Fhyo22Row.SetFhyo2_2Kingaku8BNull()
        shzV272Fhyo22Row.Fhyo2_2Kingaku8BKbn = False

        shzV272Fhyo22Row.NFhyo2_2Kingaku8C = shzV272Fhyo2Row.NFhyo2Kingaku8
        shzV272Fhyo22Row.NFhyo2_2Kingaku8CKbn = shzV272Fhyo2Row.NFhyo2Kingaku8Kbn
        shzV272Fhyo22Row.SetFhyo2_2Kingaku8DNull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku9ANull()
        shzV272Fhyo22Row.Fhyo2_2Kingaku9AKbn = False
        shzV272Fhyo22Row.SetFhyo2_2Kingaku9BNull()
        shzV272Fhyo22Row.Fhyo2_2Kingaku9BKbn = False

        shzV272Fhyo22Row.NFhyo2_2Kingaku9C = shzV272Fhyo2Row.NFhyo2Kingaku9
        shzV272Fhyo22Row.NFhyo2_2Kingaku9CKbn = shzV272Fhyo2Row.NFhyo2Kingaku9Kbn
        shzV272Fhyo22Row.SetFhyo2_2Kingaku9DNull()

        shzV272Fhyo22Row.NFhyo2_2Kingaku10C = shzV272Fhyo2Row.NFhyo2Kingaku10
        shzV272Fhyo22Row.SetFhyo2_2Kingaku10DNull()

        shzV272Fhyo22Row.NFhyo2_2Kingaku11C = shzV272Fhyo2Row.NFhyo2Kingaku11
        shzV272Fhyo22Row.NFhyo2_2Kingaku11CKbn = shzV272Fhyo2Row.NFhyo2Kingaku11Kbn
        shzV272Fhyo22Row.SetFhyo2_2Kingaku11DNull()

        shzV272Fhyo22Row.SetFhyo2_2Kingaku12ANull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku12BNull()
        shzV272Fhyo22Row.NFhyo2_2Kingaku12C = shzV272Fhyo2Row.NFhyo2Kingaku12
        shzV272Fhyo22Row.SetFhyo2_2Kingaku12DNull()

        shzV272Fhyo22Row.SetFhyo2_2Kingaku13ANull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku13BNull()
        shzV272Fhyo22Row.NFhyo2_2Kingaku13C = shzV272Fhyo2Row.NFhyo2Kingaku13
        shzV272Fhyo22Row.SetFhyo2_2Kingaku13DNull()

        shzV272Fhyo22Row.SetFhyo2_2Kingaku14ANull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku14BNull()
        shzV272Fhyo22Row.NFhyo2_2Kingaku14C = shzV272Fhyo2Row.NFhyo2Kingaku14
        shzV272Fhyo22Row.SetFhyo2_2Kingaku14DNull()

        shzV272Fhyo22Row.SetFhyo2_2Kingaku15ANull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku15BNull()
        shzV272Fhyo22Row.NFhyo2_2Kingaku15C = shzV272Fhyo2Row.NFhyo2Kingaku15
        shzV272Fhyo22Row.SetFhyo2_2Kingaku15DNull()

        shzV272Fhyo22Row.SetFhyo2_2Kingaku16ANull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku16BNull()
        shzV272Fhyo22Row.NFhyo2_2Kingaku16C = shzV272Fhyo2Row.NFhyo2Kingaku16
        shzV272Fhyo22Row.SetFhyo2_2Kingaku16DNull()

        shzV272Fhyo22Row.SetFhyo2_2Kingaku17ANull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku17BNull()
        shzV272Fhyo22Row.NFhyo2_2Kingaku17C = shzV272Fhyo2Row.NFhyo2Kingaku17
        shzV272Fhyo22Row.SetFhyo2_2Kingaku17DNull()

        shzV272Fhyo22Row.SetFhyo2_2Kingaku18ANull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku18BNull()
        shzV272Fhyo22Row.NFhyo2_2Kingaku18C = shzV272Fhyo2Row.NFhyo2Kingaku18
        shzV272Fhyo22Row.SetFhyo2_2Kingaku18DNull()

        shzV272Fhyo22Row.SetFhyo2_2Kingaku19ANull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku19BNull()
        shzV272Fhyo22Row.NFhyo2_2Kingaku19C = shzV272Fhyo2Row.NFhyo2Kingaku19
        shzV272Fhyo22Row.SetFhyo2_2Kingaku19DNull()

        shzV272Fhyo22Row.SetFhyo2_2Kingaku20ANull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku20BNull()
        shzV272Fhyo22Row.NFhyo2_2Kingaku20C = shzV272Fhyo2Row.NFhyo2Kingaku20
        shzV272Fhyo22Row.SetFhyo2_2Kingaku20DNull()

        shzV272Fhyo22Row.SetFhyo2_2Kingaku21ANull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku21BNull()
        shzV272Fhyo22Row.NFhyo2_2Kingaku21C = shzV272Fhyo2Row.NFhyo2Kingaku21
        shzV272Fhyo22Row.SetFhyo2_2Kingaku21DNull()

        shzV272Fhyo22Row.SetFhyo2_2Kingaku22ANull()
        shzV272Fhyo22Row.Fhyo2_2Kingaku22AKbn = False
        shzV272Fhyo22Row.SetFhyo2_2Kingaku22BNull()
        shzV272Fhyo22Row.Fhyo2_2Kingaku22BKbn = False

        shzV272Fhyo22Row.NFhyo2_2Kingaku22C = shzV272Fhyo2Row.NFhyo2Kingaku22
        shzV272Fhyo22Row.NFhyo2_2Kingaku22CKbn = shzV272Fhyo2Row.NFhyo2Kingaku22Kbn
        shzV272Fhyo22Row.SetFhyo2_2Kingaku22DNull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku23ANull()
        shzV272Fhyo22Row.NFhyo2_2Kingaku23AKbn = False
        shzV272Fhyo22Row.SetFhyo2_2Kingaku23BNull()
        shzV272Fhyo22Row.Fhyo2_2Kingaku23BKbn = False

        shzV272Fhyo22Row.NFhyo2_2Kingaku23C = shzV272Fhyo2Row.NFhyo2Kingaku23
        shzV272Fhyo22Row.NFhyo2_2Kingaku23CKbn = shzV272Fhyo2Row.NFhyo2Kingaku23Kbn
        shzV272Fhyo22Row.SetFhyo2_2Kingaku23DNull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku24ANull()
        shzV272Fhyo22Row.SetFhyo2_2Kingaku24BNull()
        shzV272Fhyo22Row.NFhyo2_2Kingaku24C = shzV272Fhyo2Row.NFhyo2Kingaku24
        shzV272Fhyo22Row.SetFhyo2_2Kingaku24DNull()
    End Sub
#End Region

End Class
