Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Data.OleDb
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports System.Data.SqlClient

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region " データセットから個別データへの詰め替え処理 "

    '2008.11.11 ADD　ここから↓

#Region "１－１－０（Ⅱ）第一表"

    '漁業移行時表（１次）2010.03.01 add
    ''' <summary>
    ''' １－１－０．（Ⅱ）第一表(2006年の表) 
    ''' T_Shz10PerFhyo1_2IppanData VO に対し、T_ShzV272Fhyo1IppanData VO の内容を詰め替えます。
    ''' </summary>
    Private Sub Set10PerFhyo1_2IppanDataFromV272Fhyo1Ippan()
        '2008.11.11 ADD　ここから↓
        Dim V272Fhyo1IppanRow As ShzV272Fhyo1IppanData.T_ShzV272Fhyo1IppanRow
        ' Copies every amount the two layouts share from the older row onto the 10Per row, editing
        ' that row in place. The method makes no database call, so the change stays in the dataset
        ' until something else saves it. A target column that is neither assigned nor cleared here
        ' keeps its previous value. Keep this list in step with the reverse method, or a round
        ' trip will drop or keep values unevenly.
        Dim Fhyo1_2IppanRow As Shz10PerFhyo1_2IppanData.T_Shz10PerFhyo1_2IppanRow

        ' Only the first row of each table is read or written, and any further rows are ignored.
        ' Both tables must already hold a row, because indexing an empty DataTable at 0 throws
        ' IndexOutOfRangeException.
        V272Fhyo1IppanRow = Me.dataResultDs.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0)
        ' The target row is read after the source row, so if only the target table is empty the
        ' exception comes here, before any assignment, and both rows stay as they were.
        Fhyo1_2IppanRow = Me.dataResultDs.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)

        ' The identifiers are copied so that the target row refers to the same record as the
        ' source row.
        Fhyo1_2IppanRow.NJimushoID = V272Fhyo1IppanRow.NJimushoID
        ' Assigning a column on a row whose RowState is Unchanged moves it to Modified, so from
        ' this point a later save of the dataset treats the 10Per row as changed.
        Fhyo1_2IppanRow.NNaibuID = V272Fhyo1IppanRow.NNaibuID

        '一般表
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1A = V272Fhyo1IppanRow.NFhyo1Kingaku1A
        ' Each A, B and C amount that has a Kbn column is followed at once by its Kbn copy, so an
        ' amount and its companion column move together; the X columns never carry a Kbn.
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1AKbn = V272Fhyo1IppanRow.NFhyo1Kingaku1AKbn
        ' The assignments run one at a time and nothing here rolls them back, so an exception part
        ' way down the list leaves every earlier target column already overwritten and every later
        ' one untouched.
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1B = V272Fhyo1IppanRow.NFhyo1Kingaku1B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1BKbn = V272Fhyo1IppanRow.NFhyo1Kingaku1BKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1C = V272Fhyo1IppanRow.NFhyo1Kingaku1C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1CKbn = V272Fhyo1IppanRow.NFhyo1Kingaku1CKbn
        ' Throughout the copy, the older row's D column pairs with the 10Per row's X column. For
        ' example, 1D goes to 1X and 15D goes to 15X. Any new line must keep this pairing in both
        ' methods.
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1X = V272Fhyo1IppanRow.NFhyo1Kingaku1D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1A = V272Fhyo1IppanRow.NFhyo1Kingaku1_1A
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1AKbn = V272Fhyo1IppanRow.NFhyo1Kingaku1_1AKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1B = V272Fhyo1IppanRow.NFhyo1Kingaku1_1B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1BKbn = V272Fhyo1IppanRow.NFhyo1Kingaku1_1BKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1C = V272Fhyo1IppanRow.NFhyo1Kingaku1_1C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1CKbn = V272Fhyo1IppanRow.NFhyo1Kingaku1_1CKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1X = V272Fhyo1IppanRow.NFhyo1Kingaku1_1D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1_2C = V272Fhyo1IppanRow.NFhyo1Kingaku1_2C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1_2CKbn = V272Fhyo1IppanRow.NFhyo1Kingaku1_2CKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku1_2X = V272Fhyo1IppanRow.NFhyo1Kingaku1_2D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku2A = V272Fhyo1IppanRow.NFhyo1Kingaku2A
        Fhyo1_2IppanRow.NFhyo1_2Kingaku2AKbn = V272Fhyo1IppanRow.NFhyo1Kingaku2AKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku2B = V272Fhyo1IppanRow.NFhyo1Kingaku2B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku2BKbn = V272Fhyo1IppanRow.NFhyo1Kingaku2BKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku2C = V272Fhyo1IppanRow.NFhyo1Kingaku2C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku2CKbn = V272Fhyo1IppanRow.NFhyo1Kingaku2CKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku2X = V272Fhyo1IppanRow.NFhyo1Kingaku2D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku3A = V272Fhyo1IppanRow.NFhyo1Kingaku3A
        Fhyo1_2IppanRow.NFhyo1_2Kingaku3AKbn = V272Fhyo1IppanRow.NFhyo1Kingaku3AKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku3B = V272Fhyo1IppanRow.NFhyo1Kingaku3B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku3BKbn = V272Fhyo1IppanRow.NFhyo1Kingaku3BKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku3C = V272Fhyo1IppanRow.NFhyo1Kingaku3C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku3CKbn = V272Fhyo1IppanRow.NFhyo1Kingaku3CKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku3X = V272Fhyo1IppanRow.NFhyo1Kingaku3D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku4A = V272Fhyo1IppanRow.NFhyo1Kingaku4A
        Fhyo1_2IppanRow.NFhyo1_2Kingaku4AKbn = V272Fhyo1IppanRow.NFhyo1Kingaku4AKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku4B = V272Fhyo1IppanRow.NFhyo1Kingaku4B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku4BKbn = V272Fhyo1IppanRow.NFhyo1Kingaku4BKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku4C = V272Fhyo1IppanRow.NFhyo1Kingaku4C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku4CKbn = V272Fhyo1IppanRow.NFhyo1Kingaku4CKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku4X = V272Fhyo1IppanRow.NFhyo1Kingaku4D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku5A = V272Fhyo1IppanRow.NFhyo1Kingaku5A
        Fhyo1_2IppanRow.NFhyo1_2Kingaku5AKbn = V272Fhyo1IppanRow.NFhyo1Kingaku5AKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku5B = V272Fhyo1IppanRow.NFhyo1Kingaku5B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku5BKbn = V272Fhyo1IppanRow.NFhyo1Kingaku5BKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku5C = V272Fhyo1IppanRow.NFhyo1Kingaku5C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku5CKbn = V272Fhyo1IppanRow.NFhyo1Kingaku5CKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku5X = V272Fhyo1IppanRow.NFhyo1Kingaku5D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku5_1A = V272Fhyo1IppanRow.NFhyo1Kingaku5_1A
        Fhyo1_2IppanRow.NFhyo1_2Kingaku5_1B = V272Fhyo1IppanRow.NFhyo1Kingaku5_1B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku5_1C = V272Fhyo1IppanRow.NFhyo1Kingaku5_1C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku5_1X = V272Fhyo1IppanRow.NFhyo1Kingaku5_1D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku5_2C = V272Fhyo1IppanRow.NFhyo1Kingaku5_2C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku5_2X = V272Fhyo1IppanRow.NFhyo1Kingaku5_2D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku6A = V272Fhyo1IppanRow.NFhyo1Kingaku6A
        Fhyo1_2IppanRow.NFhyo1_2Kingaku6B = V272Fhyo1IppanRow.NFhyo1Kingaku6B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku6C = V272Fhyo1IppanRow.NFhyo1Kingaku6C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku6X = V272Fhyo1IppanRow.NFhyo1Kingaku6D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku7A = V272Fhyo1IppanRow.NFhyo1Kingaku7A
        Fhyo1_2IppanRow.NFhyo1_2Kingaku7B = V272Fhyo1IppanRow.NFhyo1Kingaku7B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku7C = V272Fhyo1IppanRow.NFhyo1Kingaku7C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku7X = V272Fhyo1IppanRow.NFhyo1Kingaku7D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku8A = V272Fhyo1IppanRow.NFhyo1Kingaku8A
        Fhyo1_2IppanRow.NFhyo1_2Kingaku8B = V272Fhyo1IppanRow.NFhyo1Kingaku8B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku8C = V272Fhyo1IppanRow.NFhyo1Kingaku8C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku8X = V272Fhyo1IppanRow.NFhyo1Kingaku8D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku9A = V272Fhyo1IppanRow.NFhyo1Kingaku9A
        Fhyo1_2IppanRow.NFhyo1_2Kingaku9B = V272Fhyo1IppanRow.NFhyo1Kingaku9B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku9C = V272Fhyo1IppanRow.NFhyo1Kingaku9C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku9X = V272Fhyo1IppanRow.NFhyo1Kingaku9D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku11B = V272Fhyo1IppanRow.NFhyo1Kingaku11B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku11BKbn = V272Fhyo1IppanRow.NFhyo1Kingaku11BKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku11C = V272Fhyo1IppanRow.NFhyo1Kingaku11C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku11CKbn = V272Fhyo1IppanRow.NFhyo1Kingaku11CKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku11X = V272Fhyo1IppanRow.NFhyo1Kingaku11D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku12B = V272Fhyo1IppanRow.NFhyo1Kingaku12B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku12BKbn = V272Fhyo1IppanRow.NFhyo1Kingaku12BKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku12C = V272Fhyo1IppanRow.NFhyo1Kingaku12C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku12CKbn = V272Fhyo1IppanRow.NFhyo1Kingaku12CKbn
        Fhyo1_2IppanRow.NFhyo1_2Kingaku12X = V272Fhyo1IppanRow.NFhyo1Kingaku12D
        Fhyo1_2IppanRow.SetFhyo1_2Kingaku13BNull()
        Fhyo1_2IppanRow.SetFhyo1_2Kingaku13CNull()
        Fhyo1_2IppanRow.NFhyo1_2Kingaku13X = V272Fhyo1IppanRow.NFhyo1Kingaku13D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku14B = V272Fhyo1IppanRow.NFhyo1Kingaku14B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku14C = V272Fhyo1IppanRow.NFhyo1Kingaku14C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku14X = V272Fhyo1IppanRow.NFhyo1Kingaku14D
        Fhyo1_2IppanRow.NFhyo1_2Kingaku15B = V272Fhyo1IppanRow.NFhyo1Kingaku15B
        Fhyo1_2IppanRow.NFhyo1_2Kingaku15C = V272Fhyo1IppanRow.NFhyo1Kingaku15C
        Fhyo1_2IppanRow.NFhyo1_2Kingaku15X = V272Fhyo1IppanRow.NFhyo1Kingaku15D
    End Sub

    ''' <summary>
    ''' T_ShzV272Fhyo1IppanData VO に対し、T_Shz10PerFhyo1_2IppanData VO の内容を詰め替えます。
    ''' </summary>
    Private Sub SetV272Fhyo1IppanDataFrom10PerFhyo1_2Ippan()
        '2008.11.11 ADD　ここから↓
        Dim Fhyo1_2IppanRow As Shz10PerFhyo1_2IppanData.T_Shz10PerFhyo1_2IppanRow
        ' In this method the older row is the destination and the 10Per row is only read, the
        ' reverse of the method above.
        Dim V272Fhyo1IppanRow As ShzV272Fhyo1IppanData.T_ShzV272Fhyo1IppanRow

        ' As in the opposite method, only row 0 of each table is used, and both rows must already
        ' exist. This method creates no row.
        Fhyo1_2IppanRow = Me.dataResultDs.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)
        ' Both rows come from the same dataResultDs the forward method uses, so calling the two
        ' methods one after the other moves values back and forth within one dataset, not between
        ' separate copies.
        V272Fhyo1IppanRow = Me.dataResultDs.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0)

        ' The identifiers are copied before the amounts, though each assignment reads only the
        ' other row, so the order does not change the result.
        V272Fhyo1IppanRow.NJimushoID = Fhyo1_2IppanRow.NJimushoID

        V272Fhyo1IppanRow.NNaibuID = Fhyo1_2IppanRow.NNaibuID
        ' From here the amounts mirror the forward list line for line, with X going back to D
        ' while A, B, C and Kbn keep their letters; for example, a 10Per 5X of 1200 becomes 5D of
        ' 1200 on the older row.
        V272Fhyo1IppanRow.NFhyo1Kingaku1A = Fhyo1_2IppanRow.NFhyo1_2Kingaku1A
        V272Fhyo1IppanRow.NFhyo1Kingaku1AKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku1AKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku1B = Fhyo1_2IppanRow.NFhyo1_2Kingaku1B
        V272Fhyo1IppanRow.NFhyo1Kingaku1BKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku1BKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku1C = Fhyo1_2IppanRow.NFhyo1_2Kingaku1C
        V272Fhyo1IppanRow.NFhyo1Kingaku1CKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku1CKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku1D = Fhyo1_2IppanRow.NFhyo1_2Kingaku1X
        V272Fhyo1IppanRow.NFhyo1Kingaku1_1A = Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1A
        V272Fhyo1IppanRow.NFhyo1Kingaku1_1AKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1AKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku1_1B = Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1B
        V272Fhyo1IppanRow.NFhyo1Kingaku1_1BKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1BKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku1_1C = Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1C
        V272Fhyo1IppanRow.NFhyo1Kingaku1_1CKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1CKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku1_1D = Fhyo1_2IppanRow.NFhyo1_2Kingaku1_1X
        V272Fhyo1IppanRow.NFhyo1Kingaku1_2C = Fhyo1_2IppanRow.NFhyo1_2Kingaku1_2C
        V272Fhyo1IppanRow.NFhyo1Kingaku1_2CKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku1_2CKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku1_2D = Fhyo1_2IppanRow.NFhyo1_2Kingaku1_2X
        V272Fhyo1IppanRow.NFhyo1Kingaku2A = Fhyo1_2IppanRow.NFhyo1_2Kingaku2A
        V272Fhyo1IppanRow.NFhyo1Kingaku2AKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku2AKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku2B = Fhyo1_2IppanRow.NFhyo1_2Kingaku2B
        V272Fhyo1IppanRow.NFhyo1Kingaku2BKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku2BKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku2C = Fhyo1_2IppanRow.NFhyo1_2Kingaku2C
        V272Fhyo1IppanRow.NFhyo1Kingaku2CKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku2CKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku2D = Fhyo1_2IppanRow.NFhyo1_2Kingaku2X
        V272Fhyo1IppanRow.NFhyo1Kingaku3A = Fhyo1_2IppanRow.NFhyo1_2Kingaku3A
        V272Fhyo1IppanRow.NFhyo1Kingaku3AKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku3AKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku3B = Fhyo1_2IppanRow.NFhyo1_2Kingaku3B
        V272Fhyo1IppanRow.NFhyo1Kingaku3BKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku3BKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku3C = Fhyo1_2IppanRow.NFhyo1_2Kingaku3C
        V272Fhyo1IppanRow.NFhyo1Kingaku3CKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku3CKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku3D = Fhyo1_2IppanRow.NFhyo1_2Kingaku3X
        V272Fhyo1IppanRow.NFhyo1Kingaku4A = Fhyo1_2IppanRow.NFhyo1_2Kingaku4A
        V272Fhyo1IppanRow.NFhyo1Kingaku4AKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku4AKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku4B = Fhyo1_2IppanRow.NFhyo1_2Kingaku4B
        V272Fhyo1IppanRow.NFhyo1Kingaku4BKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku4BKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku4C = Fhyo1_2IppanRow.NFhyo1_2Kingaku4C
        V272Fhyo1IppanRow.NFhyo1Kingaku4CKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku4CKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku4D = Fhyo1_2IppanRow.NFhyo1_2Kingaku4X
        V272Fhyo1IppanRow.NFhyo1Kingaku5A = Fhyo1_2IppanRow.NFhyo1_2Kingaku5A
        V272Fhyo1IppanRow.NFhyo1Kingaku5AKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku5AKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku5B = Fhyo1_2IppanRow.NFhyo1_2Kingaku5B
        V272Fhyo1IppanRow.NFhyo1Kingaku5BKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku5BKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku5C = Fhyo1_2IppanRow.NFhyo1_2Kingaku5C
        V272Fhyo1IppanRow.NFhyo1Kingaku5CKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku5CKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku5D = Fhyo1_2IppanRow.NFhyo1_2Kingaku5X
        V272Fhyo1IppanRow.NFhyo1Kingaku5_1A = Fhyo1_2IppanRow.NFhyo1_2Kingaku5_1A
        V272Fhyo1IppanRow.NFhyo1Kingaku5_1B = Fhyo1_2IppanRow.NFhyo1_2Kingaku5_1B
        V272Fhyo1IppanRow.NFhyo1Kingaku5_1C = Fhyo1_2IppanRow.NFhyo1_2Kingaku5_1C
        V272Fhyo1IppanRow.NFhyo1Kingaku5_1D = Fhyo1_2IppanRow.NFhyo1_2Kingaku5_1X
        V272Fhyo1IppanRow.NFhyo1Kingaku5_2C = Fhyo1_2IppanRow.NFhyo1_2Kingaku5_2C
        V272Fhyo1IppanRow.NFhyo1Kingaku5_2D = Fhyo1_2IppanRow.NFhyo1_2Kingaku5_2X
        V272Fhyo1IppanRow.NFhyo1Kingaku6A = Fhyo1_2IppanRow.NFhyo1_2Kingaku6A
        V272Fhyo1IppanRow.NFhyo1Kingaku6B = Fhyo1_2IppanRow.NFhyo1_2Kingaku6B
        V272Fhyo1IppanRow.NFhyo1Kingaku6C = Fhyo1_2IppanRow.NFhyo1_2Kingaku6C
        V272Fhyo1IppanRow.NFhyo1Kingaku6D = Fhyo1_2IppanRow.NFhyo1_2Kingaku6X
        V272Fhyo1IppanRow.NFhyo1Kingaku7A = Fhyo1_2IppanRow.NFhyo1_2Kingaku7A
        V272Fhyo1IppanRow.NFhyo1Kingaku7B = Fhyo1_2IppanRow.NFhyo1_2Kingaku7B
        V272Fhyo1IppanRow.NFhyo1Kingaku7C = Fhyo1_2IppanRow.NFhyo1_2Kingaku7C
        V272Fhyo1IppanRow.NFhyo1Kingaku7D = Fhyo1_2IppanRow.NFhyo1_2Kingaku7X
        V272Fhyo1IppanRow.NFhyo1Kingaku8A = Fhyo1_2IppanRow.NFhyo1_2Kingaku8A
        V272Fhyo1IppanRow.NFhyo1Kingaku8B = Fhyo1_2IppanRow.NFhyo1_2Kingaku8B
        V272Fhyo1IppanRow.NFhyo1Kingaku8C = Fhyo1_2IppanRow.NFhyo1_2Kingaku8C
        V272Fhyo1IppanRow.NFhyo1Kingaku8D = Fhyo1_2IppanRow.NFhyo1_2Kingaku8X
        V272Fhyo1IppanRow.NFhyo1Kingaku9A = Fhyo1_2IppanRow.NFhyo1_2Kingaku9A
        V272Fhyo1IppanRow.NFhyo1Kingaku9B = Fhyo1_2IppanRow.NFhyo1_2Kingaku9B
        V272Fhyo1IppanRow.NFhyo1Kingaku9C = Fhyo1_2IppanRow.NFhyo1_2Kingaku9C
        V272Fhyo1IppanRow.NFhyo1Kingaku9D = Fhyo1_2IppanRow.NFhyo1_2Kingaku9X

        ' No 10Per column feeds 10D in either method, and here it is cleared rather than copied.
        ' Traced through a round trip, a 10D that held 300 before the forward copy ends empty once
        ' this method runs, not 300.
        V272Fhyo1IppanRow.SetFhyo1Kingaku10DNull()
        V272Fhyo1IppanRow.NFhyo1Kingaku11B = Fhyo1_2IppanRow.NFhyo1_2Kingaku11B
        V272Fhyo1IppanRow.NFhyo1Kingaku11BKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku11BKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku11C = Fhyo1_2IppanRow.NFhyo1_2Kingaku11C
        V272Fhyo1IppanRow.NFhyo1Kingaku11CKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku11CKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku11D = Fhyo1_2IppanRow.NFhyo1_2Kingaku11X
        V272Fhyo1IppanRow.NFhyo1Kingaku12B = Fhyo1_2IppanRow.NFhyo1_2Kingaku12B
        V272Fhyo1IppanRow.NFhyo1Kingaku12BKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku12BKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku12C = Fhyo1_2IppanRow.NFhyo1_2Kingaku12C
        V272Fhyo1IppanRow.NFhyo1Kingaku12CKbn = Fhyo1_2IppanRow.NFhyo1_2Kingaku12CKbn
        V272Fhyo1IppanRow.NFhyo1Kingaku12D = Fhyo1_2IppanRow.NFhyo1_2Kingaku12X
        V272Fhyo1IppanRow.NFhyo1Kingaku13D = Fhyo1_2IppanRow.NFhyo1_2Kingaku13X
        V272Fhyo1IppanRow.NFhyo1Kingaku14B = Fhyo1_2IppanRow.NFhyo1_2Kingaku14B
        V272Fhyo1IppanRow.NFhyo1Kingaku14C = Fhyo1_2IppanRow.NFhyo1_2Kingaku14C
        V272Fhyo1IppanRow.NFhyo1Kingaku14D = Fhyo1_2IppanRow.NFhyo1_2Kingaku14X
        V272Fhyo1IppanRow.NFhyo1Kingaku15B = Fhyo1_2IppanRow.NFhyo1_2Kingaku15B
        V272Fhyo1IppanRow.NFhyo1Kingaku15C = Fhyo1_2IppanRow.NFhyo1_2Kingaku15C
        V272Fhyo1IppanRow.NFhyo1Kingaku15D = Fhyo1_2IppanRow.NFhyo1_2Kingaku15X
        V272Fhyo1IppanRow.SetFhyo1Kingaku16DNull()
    End Sub

#End Region

#End Region

End Class
