' Moves figures between the first row of the form's dataset table and its text boxes: ShowData
' fills the boxes and SetData writes the editable amounts back to that same row. The overWriteKbn
' value decides which of amounts 2, 5 and 6 are registered with the overwrite controller. SetData
' saves overwrite flags for amount 3 in every mode, and for amounts 2, 5 and 6 only in the modes
' its branches name. Both methods read index 0, so the table must hold at least one row.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzV272TokuKazeiShiire
    Inherits frmShz8PerTreePageBase

#Region "Members"

    Private ReadOnly Property ShzBase As ShzBaseData
        Get
            Return CommonDS.ShzBaseData
        End Get
    End Property

    Private Property Shzv272TokukazeiSiire As ShzV272TokuKazeiShiireData
        Get
            Return CommonDS.ShzV272TokuKazeiShiire
        End Get
        Set(value As ShzV272TokuKazeiShiireData)
            CommonDS.ShzV272TokuKazeiShiire = value
        End Set
    End Property

    ''' <summary>
    ''' 上書き制御クラス
    ''' </summary>
    Dim shzOverWriteControler As New ShzOverWriteControler(Me)

    Friend Overrides Sub ShowData()

        Try
            'データセットデータを取得
            Dim row As ShzV272TokuKazeiShiireData.T_ShzV272TokuKazeiShiireRow = Shzv272TokukazeiSiire.T_ShzV272TokuKazeiShiire(0)

            ' Amount 1 is display only; SetData never writes it back to the row.
            txtKingaku1.DBValue = row.NKingaku1

            ' Mode 0 registers only amount 2 with the controller. Mode 1 shows amounts 2, 5 and 6
            ' as plain values. Any other value registers all three with their stored flags.
            If overWriteKbn = 0 Then

                '「２」
                shzOverWriteControler.Add(txtKingaku2, row.NKingaku2, row.NKingaku2, row.NKingaku2Kbn)
                '「５」
                txtKingaku5.DBValue = row.NKingaku5
                '「６」
                txtKingaku6.DBValue = row.NKingaku6

            ElseIf overWriteKbn = 1 Then
                txtKingaku2.DBValue = row.NKingaku2
                txtKingaku5.DBValue = row.NKingaku5
                txtKingaku6.DBValue = row.NKingaku6
            Else
                '「２」
                shzOverWriteControler.Add(txtKingaku2, row.NKingaku2, row.NKingaku2, row.NKingaku2Kbn)
                '「５」
                shzOverWriteControler.Add(txtKingaku5, row.NKingaku5, row.NKingaku5, row.NKingaku5Kbn)
                '「６」
                shzOverWriteControler.Add(txtKingaku6, row.NKingaku6, row.NKingaku6, row.NKingaku6Kbn)
            End If

            '「3」
            shzOverWriteControler.Add(txtKingaku3, row.NKingaku3, row.NKingaku3, row.NKingaku3Kbn)

            ' Amount 4, the rate fields and the totals below are display only; SetData writes none
            ' of them back.
            txtKingaku4.DBValue = row.NKingaku4

            txtShisanjotoTaika3Per.DBValue = row.NShisanjotoTaika3Per
            txtShisanjotoTaika4Per.DBValue = row.NShisanjotoTaika4Per
            txtShisanjotoTaika63Per.DBValue = row.NShisanjotoTaika63Per
            txtShiharaiTaika63Per.DBValue = row.NShiharaiTaika63Per
            ' Totals are shown in thousands: a total of 12,345,678 is divided by 1000 and rounded
            ' down to 12,345.
            txtGokei3Per.DBValue = Math.RoundDown(row.Gokei3Per / 1000, 0)
            txtGokei4Per.DBValue = Math.RoundDown(row.Gokei4Per / 1000, 0)
            txtGokei63Per.DBValue = Math.RoundDown(row.Gokei63Per / 1000, 0)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Friend Overrides Sub SetData()

        Try
            Dim row As ShzV272TokuKazeiShiireData.T_ShzV272TokuKazeiShiireRow = Shzv272TokukazeiSiire.T_ShzV272TokuKazeiShiire(0)

            row.NKingaku2 = txtKingaku2.DBValue
            row.NKingaku3 = txtKingaku3.DBValue
            ' Amount 3 is registered with the controller in every mode, so its flag is saved in
            ' every mode.
            row.NKingaku3Kbn = txtKingaku3.IsOverWrite
            row.NKingaku5 = txtKingaku5.DBValue
            row.NKingaku6 = txtKingaku6.DBValue

            ' Values other than 0 and 2 leave the stored flags for amounts 2, 5 and 6 as they
            ' were.
            If overWriteKbn = 0 Then
                '「２」
                row.NKingaku2Kbn = txtKingaku2.IsOverWrite
            ElseIf overWriteKbn = 2 Then
                '「２」
                row.NKingaku2Kbn = txtKingaku2.IsOverWrite
                '「５」
                row.NKingaku5Kbn = txtKingaku5.IsOverWrite
                '「６」
                row.NKingaku6Kbn = txtKingaku6.IsOverWrite
            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#End Region

#Region " Event Handlers "

    Private Sub frmShzV272TokuKazeiShiire_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        ' Drops the form's reference to the overwrite controller once the form is disposed.
        shzOverWriteControler = Nothing
    End Sub

#End Region
End Class
