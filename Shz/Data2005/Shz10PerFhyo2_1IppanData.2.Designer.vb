Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo2_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo2_1IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo2_1IppanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnFhyo2_1Kingaku1X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku1X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku1X)
            Me.columnFhyo2_1Kingaku1D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku1D)
            Me.columnFhyo2_1Kingaku1DKbn = New Global.System.Data.DataColumn("Fhyo2_1Kingaku1DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku1DKbn)
            Me.columnFhyo2_1Kingaku1E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku1E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku1E)
            Me.columnFhyo2_1Kingaku1EKbn = New Global.System.Data.DataColumn("Fhyo2_1Kingaku1EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku1EKbn)
            Me.columnFhyo2_1Kingaku1F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku1F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku1F)
            Me.columnFhyo2_1Kingaku2F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku2F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku2F)
            Me.columnFhyo2_1Kingaku3F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku3F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku3F)
            Me.columnFhyo2_1Kingaku4F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku4F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku4F)
            Me.columnFhyo2_1Kingaku5F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku5F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku5F)
            Me.columnFhyo2_1Kingaku6F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku6F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku6F)
            Me.columnFhyo2_1Kingaku7F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku7F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku7F)
            Me.columnKazeiUriageRate = New Global.System.Data.DataColumn("KazeiUriageRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRate)
            Me.columnKazeiUriageRateKbn = New Global.System.Data.DataColumn("KazeiUriageRateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRateKbn)
            Me.columnFhyo2_1Kingaku9X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku9X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku9X)
            Me.columnFhyo2_1Kingaku9D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku9D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku9D)
            Me.columnFhyo2_1Kingaku9DKbn = New Global.System.Data.DataColumn("Fhyo2_1Kingaku9DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku9DKbn)
            Me.columnFhyo2_1Kingaku9E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku9E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku9E)
            Me.columnFhyo2_1Kingaku9EKbn = New Global.System.Data.DataColumn("Fhyo2_1Kingaku9EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku9EKbn)
            Me.columnFhyo2_1Kingaku9F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku9F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku9F)
            Me.columnFhyo2_1Kingaku10X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku10X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku10X)
            Me.columnFhyo2_1Kingaku10D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku10D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku10D)
            Me.columnFhyo2_1Kingaku10DKbn = New Global.System.Data.DataColumn("Fhyo2_1Kingaku10DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku10DKbn)
            Me.columnFhyo2_1Kingaku10E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku10E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku10E)
            Me.columnFhyo2_1Kingaku10EKbn = New Global.System.Data.DataColumn("Fhyo2_1Kingaku10EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku10EKbn)
            Me.columnFhyo2_1Kingaku10F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku10F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku10F)
            Me.columnFhyo2_1Kingaku11X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku11X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku11X)
            Me.columnFhyo2_1Kingaku11E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku11E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku11E)
            Me.columnFhyo2_1Kingaku11F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku11F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku11F)
            Me.columnFhyo2_1Kingaku12X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku12X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku12X)
            Me.columnFhyo2_1Kingaku12E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku12E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku12E)
            Me.columnFhyo2_1Kingaku12EKbn = New Global.System.Data.DataColumn("Fhyo2_1Kingaku12EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku12EKbn)
            Me.columnFhyo2_1Kingaku12F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku12F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku12F)
            Me.columnFhyo2_1Kingaku13X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku13X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku13X)
            Me.columnFhyo2_1Kingaku13D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku13D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku13D)
            Me.columnFhyo2_1Kingaku13E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku13E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku13E)
            Me.columnFhyo2_1Kingaku13F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku13F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku13F)
            Me.columnFhyo2_1Kingaku14X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku14X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku14X)
            Me.columnFhyo2_1Kingaku14D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku14D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku14D)
            Me.columnFhyo2_1Kingaku14E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku14E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku14E)
            Me.columnFhyo2_1Kingaku14F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku14F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku14F)
            Me.columnFhyo2_1Kingaku15X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku15X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku15X)
            Me.columnFhyo2_1Kingaku15D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku15D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku15D)
            Me.columnFhyo2_1Kingaku15E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku15E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku15E)
            Me.columnFhyo2_1Kingaku15F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku15F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku15F)
            Me.columnFhyo2_1Kingaku16X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku16X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku16X)
            Me.columnFhyo2_1Kingaku16D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku16D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku16D)
            Me.columnFhyo2_1Kingaku16E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku16E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku16E)
            Me.columnFhyo2_1Kingaku16F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku16F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku16F)
            Me.columnFhyo2_1Kingaku17X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku17X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku17X)
            Me.columnFhyo2_1Kingaku17D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku17D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku17D)
            Me.columnFhyo2_1Kingaku17E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku17E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku17E)
            Me.columnFhyo2_1Kingaku17F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku17F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku17F)
            Me.columnFhyo2_1Kingaku18X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku18X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku18X)
            Me.columnFhyo2_1Kingaku18D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku18D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku18D)
            Me.columnFhyo2_1Kingaku18E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku18E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku18E)
            Me.columnFhyo2_1Kingaku18F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku18F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku18F)
            Me.columnFhyo2_1Kingaku19X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku19X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku19X)
            Me.columnFhyo2_1Kingaku19D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku19D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku19D)
            Me.columnFhyo2_1Kingaku19E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku19E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku19E)
            Me.columnFhyo2_1Kingaku19F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku19F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku19F)
            Me.columnFhyo2_1Kingaku20X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku20X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku20X)
            Me.columnFhyo2_1Kingaku20D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku20D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku20D)
            Me.columnFhyo2_1Kingaku20E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku20E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku20E)
            Me.columnFhyo2_1Kingaku20F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku20F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku20F)
            Me.columnFhyo2_1Kingaku21X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku21X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku21X)
            Me.columnFhyo2_1Kingaku21D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku21D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku21D)
            Me.columnFhyo2_1Kingaku21E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku21E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku21E)
            Me.columnFhyo2_1Kingaku21F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku21F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku21F)
            Me.columnFhyo2_1Kingaku22X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku22X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku22X)
            Me.columnFhyo2_1Kingaku22D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku22D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku22D)
            Me.columnFhyo2_1Kingaku22E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku22E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku22E)
            Me.columnFhyo2_1Kingaku22F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku22F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku22F)
            Me.columnFhyo2_1Kingaku23X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku23X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku23X)
            Me.columnFhyo2_1Kingaku23D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku23D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku23D)
            Me.columnFhyo2_1Kingaku23DKbn = New Global.System.Data.DataColumn("Fhyo2_1Kingaku23DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku23DKbn)
            Me.columnFhyo2_1Kingaku23E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku23E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku23E)
            Me.columnFhyo2_1Kingaku23EKbn = New Global.System.Data.DataColumn("Fhyo2_1Kingaku23EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku23EKbn)
            Me.columnFhyo2_1Kingaku23F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku23F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku23F)
            Me.columnFhyo2_1Kingaku24X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku24X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku24X)
            Me.columnFhyo2_1Kingaku24D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku24D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku24D)
            Me.columnFhyo2_1Kingaku24DKbn = New Global.System.Data.DataColumn("Fhyo2_1Kingaku24DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku24DKbn)
            Me.columnFhyo2_1Kingaku24E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku24E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku24E)
            Me.columnFhyo2_1Kingaku24EKbn = New Global.System.Data.DataColumn("Fhyo2_1Kingaku24EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku24EKbn)
            Me.columnFhyo2_1Kingaku24F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku24F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku24F)
            Me.columnFhyo2_1Kingaku25X = New Global.System.Data.DataColumn("Fhyo2_1Kingaku25X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku25X)
            Me.columnFhyo2_1Kingaku25D = New Global.System.Data.DataColumn("Fhyo2_1Kingaku25D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku25D)
            Me.columnFhyo2_1Kingaku25E = New Global.System.Data.DataColumn("Fhyo2_1Kingaku25E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku25E)
            Me.columnFhyo2_1Kingaku25F = New Global.System.Data.DataColumn("Fhyo2_1Kingaku25F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_1Kingaku25F)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_Shz10PerFhyo2_1IppanRow() As T_Shz10PerFhyo2_1IppanRow
            Return CType(Me.NewRow,T_Shz10PerFhyo2_1IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz10PerFhyo2_1IppanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz10PerFhyo2_1IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz10PerFhyo2_1IppanRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo2_1IppanRowChanged(Me, New T_Shz10PerFhyo2_1IppanRowChangeEvent(CType(e.Row,T_Shz10PerFhyo2_1IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz10PerFhyo2_1IppanRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo2_1IppanRowChanging(Me, New T_Shz10PerFhyo2_1IppanRowChangeEvent(CType(e.Row,T_Shz10PerFhyo2_1IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz10PerFhyo2_1IppanRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo2_1IppanRowDeleted(Me, New T_Shz10PerFhyo2_1IppanRowChangeEvent(CType(e.Row,T_Shz10PerFhyo2_1IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz10PerFhyo2_1IppanRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo2_1IppanRowDeleting(Me, New T_Shz10PerFhyo2_1IppanRowChangeEvent(CType(e.Row,T_Shz10PerFhyo2_1IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz10PerFhyo2_1IppanRow(ByVal row As T_Shz10PerFhyo2_1IppanRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
