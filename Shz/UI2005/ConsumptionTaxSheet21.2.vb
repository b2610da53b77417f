' Loads one form page from the shared dataset into its on-screen controls, then updates which
' controls are enabled. The read-only properties return members of CommonDS. ShowData reads the
' first row of T_Shz10PerFhyo2_1Ippan. Most values are written straight into an editor's DBValue.
' Some cells are instead registered with shzOverWriteControler together with a Kbn field. For rows
' 1 and 9, m_isUseOverWrite decides which of the two paths the D and E cells take.
' SetEnabledControl is called last, once every control has been filled.
Imports Common.UI.PapCommonUiPreference

Imports Common.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Framework.UI
Imports Framework.UI.Def.Windows
Imports Framework.UI.Utilities
Imports System.Windows.Forms
Imports Framework.Report
Imports Framework.Library
Imports Common.UI
Imports Jalnorex.Ixvorio.Shz.Data2005.Common
Imports Jalnorex.Ixvorio.Shz.Data2005.Common.ShzCommon
Imports Jalnorex.Ixvorio.Framework.Data
Imports ShzTextBox = Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor


Partial Public Class frmShz10PerFuhyo21
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase


    ''' <summary>利用する共通データセット</summary>
    Private ReadOnly Property ShzKomonsakiInfo() As ShzKomonsakiInfoData
        Get
            Return CommonDS.ShzKomonsakiInfoData
        End Get
    End Property

    ''' <summary>利用する共通データセット</summary>
    Private ReadOnly Property ShzBase() As ShzBaseData
        Get
            Return CommonDS.ShzBaseData
        End Get
    End Property

    ''' <summary>
    ''' Like the properties above, this reads CommonDS again on every access and caches nothing, so
    ''' it always returns whatever table CommonDS holds at that moment.
    ''' </summary>
    Private ReadOnly Property Shz10PerFhyo21Ippan() As Shz10PerFhyo2_1IppanData
        Get
            Return CommonDS.Shz10PerFhyo2_1Ippan
        End Get
    End Property
    Private ReadOnly Property Shz10PerShinkokushoIppan() As Shz10PerShinkokushoIppanData
        Get
            Return CommonDS.Shz10PerShinkokushoIppan
        End Get
    End Property

    ''' <summary>画面にデータを表示</summary>
    Friend Overrides Sub ShowData()

        ' ※ここの処理は、このデータオブジェクトが取得できているものとして処理して下さい
        With Shz10PerFhyo21Ippan.T_Shz10PerFhyo2_1Ippan.Item(0)

            ' Only row 0 of the table is read. Any other rows are ignored. An empty table makes
            ' the Item(0) in the With statement fail before any control is set.
            txtFhyo2_1Kingaku1X.DBValue = .NFhyo2_1Kingaku1X

            ' With m_isUseOverWrite off, the row 1 D and E cells only receive their values. Their
            ' Kbn fields go unused, so no overwrite tracking is set up for them.
            If (m_isUseOverWrite) Then
                ' The same field is passed as both the second and third arguments, followed by its
                ' Kbn field. What each argument means is decided inside shzOverWriteControler.
                Me.shzOverWriteControler.Add(txtFhyo2_1Kingaku1D, .NFhyo2_1Kingaku1D, .NFhyo2_1Kingaku1D, .Fhyo2_1Kingaku1DKbn)
                Me.shzOverWriteControler.Add(txtFhyo2_1Kingaku1E, .NFhyo2_1Kingaku1E, .NFhyo2_1Kingaku1E, .Fhyo2_1Kingaku1EKbn)
            Else
                ' These controls are declared as JalnorexResultNumericEditor, so they are cast
                ' through the ShzTextBox alias before writing DBValue. Keep the cast if the
                ' declarations change.
                CType(txtFhyo2_1Kingaku1D, ShzTextBox).DBValue = .NFhyo2_1Kingaku1D
                ' The E cell follows the same cast pattern as the D cell above it, for the same
                ' reason.
                CType(txtFhyo2_1Kingaku1E, ShzTextBox).DBValue = .NFhyo2_1Kingaku1E
            End If

            ' The F column of rows 1 to 7 is always plain display and never goes through the
            ' overwrite controller.
            txtFhyo2_1Kingaku1F.DBValue = .NFhyo2_1Kingaku1F

            txtFhyo2_1Kingaku2F.DBValue = .NFhyo2_1Kingaku2F
            txtFhyo2_1Kingaku3F.DBValue = .NFhyo2_1Kingaku3F
            txtFhyo2_1Kingaku4F.DBValue = .NFhyo2_1Kingaku4F
            txtFhyo2_1Kingaku5F.DBValue = .NFhyo2_1Kingaku5F
            txtFhyo2_1Kingaku6F.DBValue = .NFhyo2_1Kingaku6F
            txtFhyo2_1Kingaku7F.DBValue = .NFhyo2_1Kingaku7F

            ' The rate cell is registered with the overwrite controller whatever m_isUseOverWrite
            ' is set to, unlike the D and E cells of rows 1 and 9.
            Me.shzOverWriteControler.Add(txtKazeiUriageRate, .NKazeiUriageRate, .NKazeiUriageRate, .NKazeiUriageRateKbn)

            txtFhyo2_1Kingaku9X.DBValue = .NFhyo2_1Kingaku9X
            ' Row 9 uses the same switch as row 1, so changing how m_isUseOverWrite behaves
            ' affects both rows together.
            If (m_isUseOverWrite) Then
                Me.shzOverWriteControler.Add(txtFhyo2_1Kingaku9D, .NFhyo2_1Kingaku9D, .NFhyo2_1Kingaku9D, .NFhyo2_1Kingaku9DKbn)
                Me.shzOverWriteControler.Add(txtFhyo2_1Kingaku9E, .NFhyo2_1Kingaku9E, .NFhyo2_1Kingaku9E, .NFhyo2_1Kingaku9EKbn)
            Else
                ' The D and E cells of row 9 are cast through the ShzTextBox alias just as those
                ' of row 1 are.
                CType(txtFhyo2_1Kingaku9D, ShzTextBox).DBValue = .NFhyo2_1Kingaku9D
                CType(txtFhyo2_1Kingaku9E, ShzTextBox).DBValue = .NFhyo2_1Kingaku9E
            End If

            txtFhyo2_1Kingaku9F.DBValue = .NFhyo2_1Kingaku9F

            txtFhyo2_1Kingaku10X.DBValue = .NFhyo2_1Kingaku10X
            ' The D and E cells of rows 10, 23 and 24 are registered with the overwrite controller
            ' unconditionally, so they do not depend on m_isUseOverWrite.
            Me.shzOverWriteControler.Add(txtFhyo2_1Kingaku10D, .NFhyo2_1Kingaku10D, .NFhyo2_1Kingaku10D, .NFhyo2_1Kingaku10DKbn)
            Me.shzOverWriteControler.Add(txtFhyo2_1Kingaku10E, .NFhyo2_1Kingaku10E, .NFhyo2_1Kingaku10E, .NFhyo2_1Kingaku10EKbn)
            txtFhyo2_1Kingaku10F.DBValue = .NFhyo2_1Kingaku10F

            txtFhyo2_1Kingaku11X.DBValue = .NFhyo2_1Kingaku11X
            ' Row 11 fills no D cell here, only X, E and F.
            txtFhyo2_1Kingaku11E.DBValue = .NFhyo2_1Kingaku11E
            txtFhyo2_1Kingaku11F.DBValue = .NFhyo2_1Kingaku11F

            txtFhyo2_1Kingaku12X.DBValue = .NFhyo2_1Kingaku12X
            ' In row 12 only the E cell is tracked for overwrite. Its D cell is not filled at all.
            Me.shzOverWriteControler.Add(txtFhyo2_1Kingaku12E, .NFhyo2_1Kingaku12E, .NFhyo2_1Kingaku12E, .NFhyo2_1Kingaku12EKbn)
            txtFhyo2_1Kingaku12F.DBValue = .NFhyo2_1Kingaku12F

            ' Rows 13 to 22 and row 25 fill X, D, E and F by plain assignment, with no Kbn field
            ' involved.
            txtFhyo2_1Kingaku13X.DBValue = .NFhyo2_1Kingaku13X
            txtFhyo2_1Kingaku13D.DBValue = .NFhyo2_1Kingaku13D
            txtFhyo2_1Kingaku13E.DBValue = .NFhyo2_1Kingaku13E
            txtFhyo2_1Kingaku13F.DBValue = .NFhyo2_1Kingaku13F

            txtFhyo2_1Kingaku14X.DBValue = .NFhyo2_1Kingaku14X
            txtFhyo2_1Kingaku14D.DBValue = .NFhyo2_1Kingaku14D
            txtFhyo2_1Kingaku14E.DBValue = .NFhyo2_1Kingaku14E
            txtFhyo2_1Kingaku14F.DBValue = .NFhyo2_1Kingaku14F

            txtFhyo2_1Kingaku15X.DBValue = .NFhyo2_1Kingaku15X
            txtFhyo2_1Kingaku15D.DBValue = .NFhyo2_1Kingaku15D
            txtFhyo2_1Kingaku15E.DBValue = .NFhyo2_1Kingaku15E
            txtFhyo2_1Kingaku15F.DBValue = .NFhyo2_1Kingaku15F

            txtFhyo2_1Kingaku16X.DBValue = .NFhyo2_1Kingaku16X
            txtFhyo2_1Kingaku16D.DBValue = .NFhyo2_1Kingaku16D
            txtFhyo2_1Kingaku16E.DBValue = .NFhyo2_1Kingaku16E
            txtFhyo2_1Kingaku16F.DBValue = .NFhyo2_1Kingaku16F


            txtFhyo2_1Kingaku17X.DBValue = .NFhyo2_1Kingaku17X
            txtFhyo2_1Kingaku17D.DBValue = .NFhyo2_1Kingaku17D
            txtFhyo2_1Kingaku17E.DBValue = .NFhyo2_1Kingaku17E
            txtFhyo2_1Kingaku17F.DBValue = .NFhyo2_1Kingaku17F


            txtFhyo2_1Kingaku18X.DBValue = .NFhyo2_1Kingaku18X
            txtFhyo2_1Kingaku18D.DBValue = .NFhyo2_1Kingaku18D
            txtFhyo2_1Kingaku18E.DBValue = .NFhyo2_1Kingaku18E
            txtFhyo2_1Kingaku18F.DBValue = .NFhyo2_1Kingaku18F


            txtFhyo2_1Kingaku19X.DBValue = .NFhyo2_1Kingaku19X
            txtFhyo2_1Kingaku19D.DBValue = .NFhyo2_1Kingaku19D
            txtFhyo2_1Kingaku19E.DBValue = .NFhyo2_1Kingaku19E
            txtFhyo2_1Kingaku19F.DBValue = .NFhyo2_1Kingaku19F


            txtFhyo2_1Kingaku20X.DBValue = .NFhyo2_1Kingaku20X
            txtFhyo2_1Kingaku20D.DBValue = .NFhyo2_1Kingaku20D
            txtFhyo2_1Kingaku20E.DBValue = .NFhyo2_1Kingaku20E
            txtFhyo2_1Kingaku20F.DBValue = .NFhyo2_1Kingaku20F


            txtFhyo2_1Kingaku21X.DBValue = .NFhyo2_1Kingaku21X
            txtFhyo2_1Kingaku21D.DBValue = .NFhyo2_1Kingaku21D
            txtFhyo2_1Kingaku21E.DBValue = .NFhyo2_1Kingaku21E
            txtFhyo2_1Kingaku21F.DBValue = .NFhyo2_1Kingaku21F

            txtFhyo2_1Kingaku22X.DBValue = .NFhyo2_1Kingaku22X
            txtFhyo2_1Kingaku22D.DBValue = .NFhyo2_1Kingaku22D
            txtFhyo2_1Kingaku22E.DBValue = .NFhyo2_1Kingaku22E
            txtFhyo2_1Kingaku22F.DBValue = .NFhyo2_1Kingaku22F


            ' The X and F cells of rows 23 and 24 stay plain assignments even though their D and E
            ' cells are registered for overwrite.
            txtFhyo2_1Kingaku23X.DBValue = .NFhyo2_1Kingaku23X
            Me.shzOverWriteControler.Add(txtFhyo2_1Kingaku23D, .NFhyo2_1Kingaku23D, .NFhyo2_1Kingaku23D, .NFhyo2_1Kingaku23DKbn)
            Me.shzOverWriteControler.Add(txtFhyo2_1Kingaku23E, .NFhyo2_1Kingaku23E, .NFhyo2_1Kingaku23E, .NFhyo2_1Kingaku23EKbn)
            txtFhyo2_1Kingaku23F.DBValue = .NFhyo2_1Kingaku23F


            txtFhyo2_1Kingaku24X.DBValue = .NFhyo2_1Kingaku24X
            Me.shzOverWriteControler.Add(txtFhyo2_1Kingaku24D, .NFhyo2_1Kingaku24D, .NFhyo2_1Kingaku24D, .NFhyo2_1Kingaku24DKbn)
            Me.shzOverWriteControler.Add(txtFhyo2_1Kingaku24E, .NFhyo2_1Kingaku24E, .NFhyo2_1Kingaku24E, .NFhyo2_1Kingaku24EKbn)
            txtFhyo2_1Kingaku24F.DBValue = .NFhyo2_1Kingaku24F


            ' Row 25 is the last row filled and follows the same four-column pattern as rows 13 to
            ' 22.
            txtFhyo2_1Kingaku25X.DBValue = .NFhyo2_1Kingaku25X
            txtFhyo2_1Kingaku25D.DBValue = .NFhyo2_1Kingaku25D
            txtFhyo2_1Kingaku25E.DBValue = .NFhyo2_1Kingaku25E
            txtFhyo2_1Kingaku25F.DBValue = .NFhyo2_1Kingaku25F

        End With

        ' This call comes only after every value has been assigned and every overwrite
        ' registration made, so it runs against a fully loaded page.
        SetEnabledControl()

    End Sub

End Class
