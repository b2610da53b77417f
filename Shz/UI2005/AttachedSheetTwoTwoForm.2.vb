' Loads one row of the Shz10PerFhyo2_2Ippan table, taken from the shared CommonDS dataset, into
' this page's numeric editors. The private properties read straight through to CommonDS on every
' access and cache nothing here, so this page and its base act on the same tables. ShowData copies
' most columns into editors by setting DBValue. Some cells are instead handed to
' shzOverWriteControler with a paired Kbn column. The method ends by calling SetEnabledControl.
Imports Jalnorex.Ixvorio.Cm.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz10PerFhyo2_1IppanData
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz10PerFhyo2_2IppanData

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library

Imports InputMan
Imports Jalnorex.Ixvorio.Framework

Partial Public Class frmShz10PerFuhyo22
    Inherits frmShz8PerTreePageBase

#Region "Privateメンバー"

    ''' <summary>
    ''' Each accessor returns the CommonDS member afresh on every call, so a table replaced in
    ''' CommonDS is picked up by the next read without any refresh here.
    ''' </summary>
    Private ReadOnly Property ShzKomonsakiInfo As Data2005.ShzKomonsakiInfoData
        Get
            Return Me.CommonDS.ShzKomonsakiInfoData
        End Get
    End Property
    Private ReadOnly Property ShzBase As Data2005.ShzBaseData
        Get
            Return Me.CommonDS.ShzBaseData
        End Get
    End Property
    Private ReadOnly Property Shz10PerFhyo21Ippan() As Data2005.Shz10PerFhyo2_1IppanData
        Get
            Return Me.CommonDS.Shz10PerFhyo2_1Ippan
        End Get
    End Property
    ''' <summary>
    ''' The only writable accessor: assigning it replaces the Shz10PerFhyo2_2Ippan table inside
    ''' CommonDS, and ShowData then reads whichever table is there when it runs.
    ''' </summary>
    Private Property Shz10PerFhyo22Ippan() As Data2005.Shz10PerFhyo2_2IppanData
        Set(ByVal Value As Data2005.Shz10PerFhyo2_2IppanData)
            Me.CommonDS.Shz10PerFhyo2_2Ippan = Value
        End Set
        Get
            Return Me.CommonDS.Shz10PerFhyo2_2Ippan
        End Get
    End Property
    Private ReadOnly Property Shz10PerShinkokushoIppan() As Data2005.Shz10PerShinkokushoIppanData
        Get
            Return Me.CommonDS.Shz10PerShinkokushoIppan
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Fills every editor from the stored row, choosing for each cell between a plain DBValue write
    ''' and registration with shzOverWriteControler, then refreshes control enablement.
    ''' </summary>
    Friend Overrides Sub ShowData()
        Dim row As Data2005.Shz10PerFhyo2_2IppanData.T_Shz10PerFhyo2_2IppanRow

        ' Only row 0 is read, so the table must already hold a row; indexing an empty typed table
        ' fails before any editor is filled.
        row = Shz10PerFhyo22Ippan.T_Shz10PerFhyo2_2Ippan(0)

        Me.txtFhyo2_2Kingaku1A.DBValue = row.NFhyo2_2Kingaku1A
        Me.txtFhyo2_2Kingaku1B.DBValue = row.NFhyo2_2Kingaku1B

        ' m_isUseOverWrite decides the handling of cells 1C and 9C only. When it is True, the cell
        ' is registered with shzOverWriteControler along with its Kbn flag. When it is False, the
        ' value goes straight into the editor and no Add call is made, so that cell is never
        ' registered.
        If Me.m_isUseOverWrite Then
            ' The row value is passed as both value arguments. The Kbn column here is
            ' Fhyo2_2Kingaku1CKbn, without the N prefix that the Kbn columns of cells 10, 12, 23
            ' and 24 carry.
            Me.shzOverWriteControler.Add(Me.txtFhyo2_2Kingaku1C, row.NFhyo2_2Kingaku1C, row.NFhyo2_2Kingaku1C, row.Fhyo2_2Kingaku1CKbn)
        Else
            ' The declared type is JalnorexResultNumericEditor, so the value is set through the
            ' JalnorexNumericEditor type, the same type the other editors on this page are filled
            ' through.
            CType(Me.txtFhyo2_2Kingaku1C, Framework.UI.JalnorexNumericEditor).DBValue = row.NFhyo2_2Kingaku1C
        End If
        Me.txtFhyo2_2Kingaku1X.DBValue = row.NFhyo2_2Kingaku1X
        Me.txtFhyo2_2Kingaku4X.DBValue = row.NFhyo2_2Kingaku4X
        Me.txtFhyo2_2Kingaku7X.DBValue = row.NFhyo2_2Kingaku7X

        Me.txtKazeiUriageRate.DBValue = row.NKazeiUriageRate

        Me.txtFhyo2_2Kingaku9A.DBValue = row.NFhyo2_2Kingaku9A
        Me.txtFhyo2_2Kingaku9B.DBValue = row.NFhyo2_2Kingaku9B
        If Me.m_isUseOverWrite Then
            Me.shzOverWriteControler.Add(Me.txtFhyo2_2Kingaku9C, row.NFhyo2_2Kingaku9C, row.NFhyo2_2Kingaku9C, row.Fhyo2_2Kingaku9CKbn)
        Else
            CType(Me.txtFhyo2_2Kingaku9C, Framework.UI.JalnorexNumericEditor).DBValue = row.NFhyo2_2Kingaku9C
        End If
        Me.txtFhyo2_2Kingaku9X.DBValue = row.NFhyo2_2Kingaku9X

        ' Cells 10A to 10C, 12C, 23A to 23C and 24A to 24C always go through
        ' shzOverWriteControler, whatever m_isUseOverWrite holds. Moving another cell into this
        ' group means giving it a Kbn column and an Add call in place of its DBValue line.
        Me.shzOverWriteControler.Add(Me.txtFhyo2_2Kingaku10A, row.NFhyo2_2Kingaku10A, row.NFhyo2_2Kingaku10A, row.NFhyo2_2Kingaku10AKbn)
        Me.shzOverWriteControler.Add(Me.txtFhyo2_2Kingaku10B, row.NFhyo2_2Kingaku10B, row.NFhyo2_2Kingaku10B, row.NFhyo2_2Kingaku10BKbn)
        Me.shzOverWriteControler.Add(Me.txtFhyo2_2Kingaku10C, row.NFhyo2_2Kingaku10C, row.NFhyo2_2Kingaku10C, row.NFhyo2_2Kingaku10CKbn)
        Me.txtFhyo2_2Kingaku10X.DBValue = row.NFhyo2_2Kingaku10X

        ' Cells 11 and 13 have only C and X editors on this page. Both are filled by plain
        ' assignment, with no Kbn column read.
        Me.txtFhyo2_2Kingaku11C.DBValue = row.NFhyo2_2Kingaku11C
        Me.txtFhyo2_2Kingaku11X.DBValue = row.NFhyo2_2Kingaku11X

        Me.shzOverWriteControler.Add(Me.txtFhyo2_2Kingaku12C, row.NFhyo2_2Kingaku12C, row.NFhyo2_2Kingaku12C, row.NFhyo2_2Kingaku12CKbn)
        Me.txtFhyo2_2Kingaku12X.DBValue = row.NFhyo2_2Kingaku12X

        Me.txtFhyo2_2Kingaku13C.DBValue = row.NFhyo2_2Kingaku13C
        Me.txtFhyo2_2Kingaku13X.DBValue = row.NFhyo2_2Kingaku13X

        ' Cells 14 to 22 and 25 are full A, B, C and X groups that are set through DBValue alone,
        ' with no overwrite registration.
        Me.txtFhyo2_2Kingaku14A.DBValue = row.NFhyo2_2Kingaku14A
        Me.txtFhyo2_2Kingaku14B.DBValue = row.NFhyo2_2Kingaku14B
        Me.txtFhyo2_2Kingaku14C.DBValue = row.NFhyo2_2Kingaku14C
        Me.txtFhyo2_2Kingaku14X.DBValue = row.NFhyo2_2Kingaku14X

        Me.txtFhyo2_2Kingaku15A.DBValue = row.NFhyo2_2Kingaku15A
        Me.txtFhyo2_2Kingaku15B.DBValue = row.NFhyo2_2Kingaku15B
        Me.txtFhyo2_2Kingaku15C.DBValue = row.NFhyo2_2Kingaku15C
        Me.txtFhyo2_2Kingaku15X.DBValue = row.NFhyo2_2Kingaku15X

        Me.txtFhyo2_2Kingaku16A.DBValue = row.NFhyo2_2Kingaku16A
        Me.txtFhyo2_2Kingaku16B.DBValue = row.NFhyo2_2Kingaku16B
        Me.txtFhyo2_2Kingaku16C.DBValue = row.NFhyo2_2Kingaku16C
        Me.txtFhyo2_2Kingaku16X.DBValue = row.NFhyo2_2Kingaku16X

        Me.txtFhyo2_2Kingaku17A.DBValue = row.NFhyo2_2Kingaku17A
        Me.txtFhyo2_2Kingaku17B.DBValue = row.NFhyo2_2Kingaku17B
        Me.txtFhyo2_2Kingaku17C.DBValue = row.NFhyo2_2Kingaku17C
        Me.txtFhyo2_2Kingaku17X.DBValue = row.NFhyo2_2Kingaku17X

        Me.txtFhyo2_2Kingaku18A.DBValue = row.NFhyo2_2Kingaku18A
        Me.txtFhyo2_2Kingaku18B.DBValue = row.NFhyo2_2Kingaku18B
        Me.txtFhyo2_2Kingaku18C.DBValue = row.NFhyo2_2Kingaku18C
        Me.txtFhyo2_2Kingaku18X.DBValue = row.NFhyo2_2Kingaku18X

        Me.txtFhyo2_2Kingaku19A.DBValue = row.NFhyo2_2Kingaku19A
        Me.txtFhyo2_2Kingaku19B.DBValue = row.NFhyo2_2Kingaku19B
        Me.txtFhyo2_2Kingaku19C.DBValue = row.NFhyo2_2Kingaku19C
        Me.txtFhyo2_2Kingaku19X.DBValue = row.NFhyo2_2Kingaku19X

        Me.txtFhyo2_2Kingaku20A.DBValue = row.NFhyo2_2Kingaku20A
        Me.txtFhyo2_2Kingaku20B.DBValue = row.NFhyo2_2Kingaku20B
        Me.txtFhyo2_2Kingaku20C.DBValue = row.NFhyo2_2Kingaku20C
        Me.txtFhyo2_2Kingaku20X.DBValue = row.NFhyo2_2Kingaku20X

        Me.txtFhyo2_2Kingaku21A.DBValue = row.NFhyo2_2Kingaku21A
        Me.txtFhyo2_2Kingaku21B.DBValue = row.NFhyo2_2Kingaku21B
        Me.txtFhyo2_2Kingaku21C.DBValue = row.NFhyo2_2Kingaku21C
        Me.txtFhyo2_2Kingaku21X.DBValue = row.NFhyo2_2Kingaku21X

        Me.txtFhyo2_2Kingaku22A.DBValue = row.NFhyo2_2Kingaku22A
        Me.txtFhyo2_2Kingaku22B.DBValue = row.NFhyo2_2Kingaku22B
        Me.txtFhyo2_2Kingaku22C.DBValue = row.NFhyo2_2Kingaku22C
        Me.txtFhyo2_2Kingaku22X.DBValue = row.NFhyo2_2Kingaku22X

        Me.shzOverWriteControler.Add(Me.txtFhyo2_2Kingaku23A, row.NFhyo2_2Kingaku23A, row.NFhyo2_2Kingaku23A, row.NFhyo2_2Kingaku23AKbn)
        Me.shzOverWriteControler.Add(Me.txtFhyo2_2Kingaku23B, row.NFhyo2_2Kingaku23B, row.NFhyo2_2Kingaku23B, row.NFhyo2_2Kingaku23BKbn)
        Me.shzOverWriteControler.Add(Me.txtFhyo2_2Kingaku23C, row.NFhyo2_2Kingaku23C, row.NFhyo2_2Kingaku23C, row.NFhyo2_2Kingaku23CKbn)
        Me.txtFhyo2_2Kingaku23X.DBValue = row.NFhyo2_2Kingaku23X

        Me.shzOverWriteControler.Add(Me.txtFhyo2_2Kingaku24A, row.NFhyo2_2Kingaku24A, row.NFhyo2_2Kingaku24A, row.NFhyo2_2Kingaku24AKbn)
        Me.shzOverWriteControler.Add(Me.txtFhyo2_2Kingaku24B, row.NFhyo2_2Kingaku24B, row.NFhyo2_2Kingaku24B, row.NFhyo2_2Kingaku24BKbn)
        Me.shzOverWriteControler.Add(Me.txtFhyo2_2Kingaku24C, row.NFhyo2_2Kingaku24C, row.NFhyo2_2Kingaku24C, row.NFhyo2_2Kingaku24CKbn)
        Me.txtFhyo2_2Kingaku24X.DBValue = row.NFhyo2_2Kingaku24X

        Me.txtFhyo2_2Kingaku25A.DBValue = row.NFhyo2_2Kingaku25A
        Me.txtFhyo2_2Kingaku25B.DBValue = row.NFhyo2_2Kingaku25B
        Me.txtFhyo2_2Kingaku25C.DBValue = row.NFhyo2_2Kingaku25C
        Me.txtFhyo2_2Kingaku25X.DBValue = row.NFhyo2_2Kingaku25X
        ' Called after every editor has been filled and every overwrite cell registered. If it
        ' were called earlier, it would run before this row's values were on the page.
        Me.SetEnabledControl()
    End Sub

End Class
