Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo4_1KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo4_1KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo4_1KaniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo4_1Kingaku1X = MyBase.Columns("Fhyo4_1Kingaku1X")
            Me.columnFhyo4_1Kingaku1D = MyBase.Columns("Fhyo4_1Kingaku1D")
            Me.columnFhyo4_1Kingaku1DKbn = MyBase.Columns("Fhyo4_1Kingaku1DKbn")
            Me.columnFhyo4_1Kingaku1E = MyBase.Columns("Fhyo4_1Kingaku1E")
            Me.columnFhyo4_1Kingaku1EKbn = MyBase.Columns("Fhyo4_1Kingaku1EKbn")
            Me.columnFhyo4_1Kingaku1F = MyBase.Columns("Fhyo4_1Kingaku1F")
            Me.columnFhyo4_1Kingaku1_1X = MyBase.Columns("Fhyo4_1Kingaku1_1X")
            Me.columnFhyo4_1Kingaku1_1D = MyBase.Columns("Fhyo4_1Kingaku1_1D")
            Me.columnFhyo4_1Kingaku1_1DKbn = MyBase.Columns("Fhyo4_1Kingaku1_1DKbn")
            Me.columnFhyo4_1Kingaku1_1E = MyBase.Columns("Fhyo4_1Kingaku1_1E")
            Me.columnFhyo4_1Kingaku1_1EKbn = MyBase.Columns("Fhyo4_1Kingaku1_1EKbn")
            Me.columnFhyo4_1Kingaku1_1F = MyBase.Columns("Fhyo4_1Kingaku1_1F")
            Me.columnFhyo4_1Kingaku2X = MyBase.Columns("Fhyo4_1Kingaku2X")
            Me.columnFhyo4_1Kingaku2D = MyBase.Columns("Fhyo4_1Kingaku2D")
            Me.columnFhyo4_1Kingaku2E = MyBase.Columns("Fhyo4_1Kingaku2E")
            Me.columnFhyo4_1Kingaku2F = MyBase.Columns("Fhyo4_1Kingaku2F")
            Me.columnFhyo4_1Kingaku3X = MyBase.Columns("Fhyo4_1Kingaku3X")
            Me.columnFhyo4_1Kingaku3D = MyBase.Columns("Fhyo4_1Kingaku3D")
            Me.columnFhyo4_1Kingaku3E = MyBase.Columns("Fhyo4_1Kingaku3E")
            Me.columnFhyo4_1Kingaku3F = MyBase.Columns("Fhyo4_1Kingaku3F")
            Me.columnFhyo4_1Kingaku4X = MyBase.Columns("Fhyo4_1Kingaku4X")
            Me.columnFhyo4_1Kingaku4D = MyBase.Columns("Fhyo4_1Kingaku4D")
            Me.columnFhyo4_1Kingaku4DKbn = MyBase.Columns("Fhyo4_1Kingaku4DKbn")
            Me.columnFhyo4_1Kingaku4E = MyBase.Columns("Fhyo4_1Kingaku4E")
            Me.columnFhyo4_1Kingaku4EKbn = MyBase.Columns("Fhyo4_1Kingaku4EKbn")
            Me.columnFhyo4_1Kingaku4F = MyBase.Columns("Fhyo4_1Kingaku4F")
            Me.columnFhyo4_1Kingaku5X = MyBase.Columns("Fhyo4_1Kingaku5X")
            Me.columnFhyo4_1Kingaku5D = MyBase.Columns("Fhyo4_1Kingaku5D")
            Me.columnFhyo4_1Kingaku5DKbn = MyBase.Columns("Fhyo4_1Kingaku5DKbn")
            Me.columnFhyo4_1Kingaku5E = MyBase.Columns("Fhyo4_1Kingaku5E")
            Me.columnFhyo4_1Kingaku5EKbn = MyBase.Columns("Fhyo4_1Kingaku5EKbn")
            Me.columnFhyo4_1Kingaku5F = MyBase.Columns("Fhyo4_1Kingaku5F")
            Me.columnFhyo4_1Kingaku6X = MyBase.Columns("Fhyo4_1Kingaku6X")
            Me.columnFhyo4_1Kingaku6D = MyBase.Columns("Fhyo4_1Kingaku6D")
            Me.columnFhyo4_1Kingaku6E = MyBase.Columns("Fhyo4_1Kingaku6E")
            Me.columnFhyo4_1Kingaku6F = MyBase.Columns("Fhyo4_1Kingaku6F")
            Me.columnFhyo4_1Kingaku7X = MyBase.Columns("Fhyo4_1Kingaku7X")
            Me.columnFhyo4_1Kingaku7D = MyBase.Columns("Fhyo4_1Kingaku7D")
            Me.columnFhyo4_1Kingaku7E = MyBase.Columns("Fhyo4_1Kingaku7E")
            Me.columnFhyo4_1Kingaku7F = MyBase.Columns("Fhyo4_1Kingaku7F")
            Me.columnFhyo4_1Kingaku8X = MyBase.Columns("Fhyo4_1Kingaku8X")
            Me.columnFhyo4_1Kingaku8D = MyBase.Columns("Fhyo4_1Kingaku8D")
            Me.columnFhyo4_1Kingaku8E = MyBase.Columns("Fhyo4_1Kingaku8E")
            Me.columnFhyo4_1Kingaku8F = MyBase.Columns("Fhyo4_1Kingaku8F")
            Me.columnFhyo4_1Kingaku9X = MyBase.Columns("Fhyo4_1Kingaku9X")
            Me.columnFhyo4_1Kingaku9D = MyBase.Columns("Fhyo4_1Kingaku9D")
            Me.columnFhyo4_1Kingaku9E = MyBase.Columns("Fhyo4_1Kingaku9E")
            Me.columnFhyo4_1Kingaku9F = MyBase.Columns("Fhyo4_1Kingaku9F")
            Me.columnFhyo4_1Kingaku10F = MyBase.Columns("Fhyo4_1Kingaku10F")
            Me.columnFhyo4_1Kingaku11X = MyBase.Columns("Fhyo4_1Kingaku11X")
            Me.columnFhyo4_1Kingaku11E = MyBase.Columns("Fhyo4_1Kingaku11E")
            Me.columnFhyo4_1Kingaku11EKbn = MyBase.Columns("Fhyo4_1Kingaku11EKbn")
            Me.columnFhyo4_1Kingaku11F = MyBase.Columns("Fhyo4_1Kingaku11F")
            Me.columnFhyo4_1Kingaku12X = MyBase.Columns("Fhyo4_1Kingaku12X")
            Me.columnFhyo4_1Kingaku12E = MyBase.Columns("Fhyo4_1Kingaku12E")
            Me.columnFhyo4_1Kingaku12EKbn = MyBase.Columns("Fhyo4_1Kingaku12EKbn")
            Me.columnFhyo4_1Kingaku12F = MyBase.Columns("Fhyo4_1Kingaku12F")
            Me.columnFhyo4_1Kingaku13X = MyBase.Columns("Fhyo4_1Kingaku13X")
            Me.columnFhyo4_1Kingaku13E = MyBase.Columns("Fhyo4_1Kingaku13E")
            Me.columnFhyo4_1Kingaku13F = MyBase.Columns("Fhyo4_1Kingaku13F")
            Me.columnFhyo4_1Kingaku14X = MyBase.Columns("Fhyo4_1Kingaku14X")
            Me.columnFhyo4_1Kingaku14E = MyBase.Columns("Fhyo4_1Kingaku14E")
            Me.columnFhyo4_1Kingaku14F = MyBase.Columns("Fhyo4_1Kingaku14F")
            Me.columnFhyo4_1Kingaku15X = MyBase.Columns("Fhyo4_1Kingaku15X")
            Me.columnFhyo4_1Kingaku15E = MyBase.Columns("Fhyo4_1Kingaku15E")
            Me.columnFhyo4_1Kingaku15F = MyBase.Columns("Fhyo4_1Kingaku15F")
            Me.columnFhyo4_1Kingaku16F = MyBase.Columns("Fhyo4_1Kingaku16F")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnFhyo4_1Kingaku1X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku1X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku1X)
            Me.columnFhyo4_1Kingaku1D = New Global.System.Data.DataColumn("Fhyo4_1Kingaku1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku1D)
            Me.columnFhyo4_1Kingaku1DKbn = New Global.System.Data.DataColumn("Fhyo4_1Kingaku1DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku1DKbn)
            Me.columnFhyo4_1Kingaku1E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku1E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku1E)
            Me.columnFhyo4_1Kingaku1EKbn = New Global.System.Data.DataColumn("Fhyo4_1Kingaku1EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku1EKbn)
            Me.columnFhyo4_1Kingaku1F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku1F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku1F)
            Me.columnFhyo4_1Kingaku1_1X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku1_1X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku1_1X)
            Me.columnFhyo4_1Kingaku1_1D = New Global.System.Data.DataColumn("Fhyo4_1Kingaku1_1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku1_1D)
            Me.columnFhyo4_1Kingaku1_1DKbn = New Global.System.Data.DataColumn("Fhyo4_1Kingaku1_1DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku1_1DKbn)
            Me.columnFhyo4_1Kingaku1_1E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku1_1E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku1_1E)
            Me.columnFhyo4_1Kingaku1_1EKbn = New Global.System.Data.DataColumn("Fhyo4_1Kingaku1_1EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku1_1EKbn)
            Me.columnFhyo4_1Kingaku1_1F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku1_1F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku1_1F)
            Me.columnFhyo4_1Kingaku2X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku2X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku2X)
            Me.columnFhyo4_1Kingaku2D = New Global.System.Data.DataColumn("Fhyo4_1Kingaku2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku2D)
            Me.columnFhyo4_1Kingaku2E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku2E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku2E)
            Me.columnFhyo4_1Kingaku2F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku2F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku2F)
            Me.columnFhyo4_1Kingaku3X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku3X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku3X)
            Me.columnFhyo4_1Kingaku3D = New Global.System.Data.DataColumn("Fhyo4_1Kingaku3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku3D)
            Me.columnFhyo4_1Kingaku3E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku3E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku3E)
            Me.columnFhyo4_1Kingaku3F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku3F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku3F)
            Me.columnFhyo4_1Kingaku4X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku4X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku4X)
            Me.columnFhyo4_1Kingaku4D = New Global.System.Data.DataColumn("Fhyo4_1Kingaku4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku4D)
            Me.columnFhyo4_1Kingaku4DKbn = New Global.System.Data.DataColumn("Fhyo4_1Kingaku4DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku4DKbn)
            Me.columnFhyo4_1Kingaku4E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku4E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku4E)
            Me.columnFhyo4_1Kingaku4EKbn = New Global.System.Data.DataColumn("Fhyo4_1Kingaku4EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku4EKbn)
            Me.columnFhyo4_1Kingaku4F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku4F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku4F)
            Me.columnFhyo4_1Kingaku5X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku5X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku5X)
            Me.columnFhyo4_1Kingaku5D = New Global.System.Data.DataColumn("Fhyo4_1Kingaku5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku5D)
            Me.columnFhyo4_1Kingaku5DKbn = New Global.System.Data.DataColumn("Fhyo4_1Kingaku5DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku5DKbn)
            Me.columnFhyo4_1Kingaku5E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku5E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku5E)
            Me.columnFhyo4_1Kingaku5EKbn = New Global.System.Data.DataColumn("Fhyo4_1Kingaku5EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku5EKbn)
            Me.columnFhyo4_1Kingaku5F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku5F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku5F)
            Me.columnFhyo4_1Kingaku6X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku6X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku6X)
            Me.columnFhyo4_1Kingaku6D = New Global.System.Data.DataColumn("Fhyo4_1Kingaku6D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku6D)
            Me.columnFhyo4_1Kingaku6E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku6E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku6E)
            Me.columnFhyo4_1Kingaku6F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku6F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku6F)
            Me.columnFhyo4_1Kingaku7X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku7X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku7X)
            Me.columnFhyo4_1Kingaku7D = New Global.System.Data.DataColumn("Fhyo4_1Kingaku7D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku7D)
            Me.columnFhyo4_1Kingaku7E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku7E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku7E)
            Me.columnFhyo4_1Kingaku7F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku7F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku7F)
            Me.columnFhyo4_1Kingaku8X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku8X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku8X)
            Me.columnFhyo4_1Kingaku8D = New Global.System.Data.DataColumn("Fhyo4_1Kingaku8D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku8D)
            Me.columnFhyo4_1Kingaku8E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku8E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku8E)
            Me.columnFhyo4_1Kingaku8F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku8F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku8F)
            Me.columnFhyo4_1Kingaku9X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku9X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku9X)
            Me.columnFhyo4_1Kingaku9D = New Global.System.Data.DataColumn("Fhyo4_1Kingaku9D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku9D)
            Me.columnFhyo4_1Kingaku9E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku9E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku9E)
            Me.columnFhyo4_1Kingaku9F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku9F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku9F)
            Me.columnFhyo4_1Kingaku10F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku10F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku10F)
            Me.columnFhyo4_1Kingaku11X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku11X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku11X)
            Me.columnFhyo4_1Kingaku11E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku11E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku11E)
            Me.columnFhyo4_1Kingaku11EKbn = New Global.System.Data.DataColumn("Fhyo4_1Kingaku11EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku11EKbn)
            Me.columnFhyo4_1Kingaku11F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku11F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku11F)
            Me.columnFhyo4_1Kingaku12X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku12X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku12X)
            Me.columnFhyo4_1Kingaku12E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku12E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku12E)
            Me.columnFhyo4_1Kingaku12EKbn = New Global.System.Data.DataColumn("Fhyo4_1Kingaku12EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku12EKbn)
            Me.columnFhyo4_1Kingaku12F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku12F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku12F)
            Me.columnFhyo4_1Kingaku13X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku13X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku13X)
            Me.columnFhyo4_1Kingaku13E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku13E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku13E)
            Me.columnFhyo4_1Kingaku13F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku13F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku13F)
            Me.columnFhyo4_1Kingaku14X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku14X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku14X)
            Me.columnFhyo4_1Kingaku14E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku14E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku14E)
            Me.columnFhyo4_1Kingaku14F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku14F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku14F)
            Me.columnFhyo4_1Kingaku15X = New Global.System.Data.DataColumn("Fhyo4_1Kingaku15X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku15X)
            Me.columnFhyo4_1Kingaku15E = New Global.System.Data.DataColumn("Fhyo4_1Kingaku15E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku15E)
            Me.columnFhyo4_1Kingaku15F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku15F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku15F)
            Me.columnFhyo4_1Kingaku16F = New Global.System.Data.DataColumn("Fhyo4_1Kingaku16F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_1Kingaku16F)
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
        Public Function NewT_Shz10PerFhyo4_1KaniRow() As T_Shz10PerFhyo4_1KaniRow
            Return CType(Me.NewRow,T_Shz10PerFhyo4_1KaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz10PerFhyo4_1KaniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz10PerFhyo4_1KaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz10PerFhyo4_1KaniRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo4_1KaniRowChanged(Me, New T_Shz10PerFhyo4_1KaniRowChangeEvent(CType(e.Row,T_Shz10PerFhyo4_1KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz10PerFhyo4_1KaniRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo4_1KaniRowChanging(Me, New T_Shz10PerFhyo4_1KaniRowChangeEvent(CType(e.Row,T_Shz10PerFhyo4_1KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz10PerFhyo4_1KaniRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo4_1KaniRowDeleted(Me, New T_Shz10PerFhyo4_1KaniRowChangeEvent(CType(e.Row,T_Shz10PerFhyo4_1KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz10PerFhyo4_1KaniRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo4_1KaniRowDeleting(Me, New T_Shz10PerFhyo4_1KaniRowChangeEvent(CType(e.Row,T_Shz10PerFhyo4_1KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz10PerFhyo4_1KaniRow(ByVal row As T_Shz10PerFhyo4_1KaniRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
