' Copies every entry on the farm-income input form into one row of the farm tax data set, so the
' row can be saved with what the user typed. Two passes are made over the row. The first writes
' the C-suffixed columns, the subtotal and total columns, some B columns, the three free-named
' expense titles and the updating user, all without conditions. The second pass handles the
' remaining A and B columns (and the immature-fruit-tree column) one box at a time, clearing the
' column when the box is empty. No column is written by both passes, so their order does not
' change the result.
Imports System
Imports System.Windows.Forms


Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Shz.UI2005.ServiceGateway2005

Partial Public Class frmShzKazeiTorihikiN
    Inherits frmShzTreePageBase


#Region "メソッド"


#Region "農業情報セッター"
    ''' <summary>
    ''' 農業情報セッター
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetNogyoKazeiRowData(ByVal kazeiRow As ShzNogyoKazeiData.T_ShzNogyoKazeiRow) As ShzNogyoKazeiData.T_ShzNogyoKazeiRow


        ' The row is edited in place through the With block and then handed back, so kazeiRow must
        ' already exist; passing Nothing fails at the first member access.
        With kazeiRow

            ' In this first block every amount goes through ShzNullReplace.NDec with False, and
            ' there is no null test of its own. Whatever NDec returns for an empty box is what
            ' lands in the column, unlike the A/B columns further down, which are cleared with
            ' Set…Null instead.
            .NogyoKazei1C = ShzNullReplace.NDec(txtHanbaiKingakuC.Value, False)
            .NogyoKazei2KajiC = ShzNullReplace.NDec(txtKajiSyohiC.Value, False)
            ' Unlike its neighbours, this column takes the control's DBValue into the N-prefixed
            ' property instead of going through NDec. The power-and-heat C column below and the
            ' A/B columns of both of these items use the same DBValue pattern.
            .NNogyoKazei2JigyoC = txtJigyoSyohiC.DBValue
            .NogyoKazei3C = ShzNullReplace.NDec(txtZatsushunyuC.Value, False)
            ' The subtotal and total columns (4, 7, 31, 35, 36) are copied straight from their
            ' display boxes and are not recomputed here, so they hold whatever the form last
            ' showed.
            .NogyoKazei4A = ShzNullReplace.NDec(txtShunyuShoKeiA.Value, False)
            .NogyoKazei4B = ShzNullReplace.NDec(txtShunyuShoKeiB.Value, False)
            .NogyoKazei4C = ShzNullReplace.NDec(txtShunyuShoKeiC.Value, False)
            .NogyoKazei7A = ShzNullReplace.NDec(txtShunyuTotalA.Value, False)
            .NogyoKazei8C = ShzNullReplace.NDec(txtSozeikokaC.Value, False)
            .NogyoKazei9C = ShzNullReplace.NDec(txtShubyohiC.Value, False)
            .NogyoKazei10C = ShzNullReplace.NDec(txtMototikuhiC.Value, False)
            .NogyoKazei11C = ShzNullReplace.NDec(txtHiryohiC.Value, False)
            .NogyoKazei12C = ShzNullReplace.NDec(txtSiryohiC.Value, False)
            .NogyoKazei13C = ShzNullReplace.NDec(txtNoguhiC.Value, False)
            .NogyoKazei14C = ShzNullReplace.NDec(txtNoyakuEiseihiC.Value, False)
            .NogyoKazei15C = ShzNullReplace.NDec(txtSyozairyohiC.Value, False)
            .NogyoKazei16C = ShzNullReplace.NDec(txtShuzenhiC.Value, False)
            ' The power-and-heat C column uses the DBValue path, like the business-consumption C
            ' column above.
            .NNogyoKazei17C = txtDoryokukonetuhiC.DBValue
            .NogyoKazei18C = ShzNullReplace.NDec(txtSagyoiryohiC.Value, False)
            .NogyoKazei19B = ShzNullReplace.NDec(txtNogyoKyosaiKakekinB.Value, False)
            .NogyoKazei20B = ShzNullReplace.NDec(txtGenkasyokyakuhiB.Value, False)
            .NogyoKazei21C = ShzNullReplace.NDec(txtNidukuriuntinTesuryoC.Value, False)
            .NogyoKazei22C = ShzNullReplace.NDec(txtKojinhiC.Value, False)
            .NogyoKazei23B = ShzNullReplace.NDec(txtRisiWaribikiryoB.Value, False)
            .NogyoKazei24C = ShzNullReplace.NDec(txtTidaiTinsyakuryoC.Value, False)
            .NogyoKazei25C = ShzNullReplace.NDec(txtTotikairyohiC.Value, False)
            .NogyoKazei26B = ShzNullReplace.NDec(txtKasidaorekinB.Value, False)
            ' Each of the three user-named expense lines stores its title as raw Text next to its
            ' C amount. The titles get no null handling, while the amounts for those lines (27 to
            ' 29) are split across both passes.
            .NogyoKazeiName27 = txtKamokuName1.Text
            .NogyoKazei27C = ShzNullReplace.NDec(txtKamoku1C.Value, False)
            .NogyoKazeiName28 = txtKamokuName2.Text
            .NogyoKazei28C = ShzNullReplace.NDec(txtKamoku2C.Value, False)
            .NogyoKazeiName29 = txtKamokuName3.Text
            .NogyoKazei29C = ShzNullReplace.NDec(txtKamoku3C.Value, False)
            .NogyoKazei30C = ShzNullReplace.NDec(txtZappiC.Value, False)
            .NogyoKazei31A = ShzNullReplace.NDec(txtKeihiSyokeiA.Value, False)
            .NogyoKazei31B = ShzNullReplace.NDec(txtKeihiSyokeiB.Value, False)
            .NogyoKazei31C = ShzNullReplace.NDec(txtKeihiSyokeiC.Value, False)
            .NogyoKazei35A = ShzNullReplace.NDec(txtKeihiTotalA.Value, False)
            .NogyoKazei36A = ShzNullReplace.NDec(txtSasihikiKingakuA.Value, False)
            ' Stamps the row with the current user's ID, so m_UserContext and its User must be set
            ' before this method is called.
            .LastUpdateUserID = m_UserContext.User.UserID


            '販売金額
            If IsNothing(txtHanbaiKingakuA.Value) Then
                ' From here each A or B column follows one rule. When the box's Value is Nothing,
                ' the column is explicitly set null through the row's Set…Null method rather than
                ' zero. For example, an empty sales-A box leaves NogyoKazei1A null, while a box
                ' holding 150000 stores 150000.
                .SetNogyoKazei1ANull()
            Else
                ' The box's Value is assigned directly, with no NDec conversion, so its type must
                ' be acceptable to the column property.
                .NogyoKazei1A = txtHanbaiKingakuA.Value
            End If
            If IsNothing(txtHanbaiKingakuB.Value) Then
                .SetNogyoKazei1BNull()
            Else
                .NogyoKazei1B = txtHanbaiKingakuB.Value
            End If

            '家事消費
            If IsNothing(txtKajiSyohiA.Value) Then
                .SetNogyoKazei2KajiANull()
            Else
                .NogyoKazei2KajiA = txtKajiSyohiA.Value
            End If


            ' Same empty-box rule, but written with "Is Nothing". The test reads Value while the
            ' assignment below takes DBValue.
            If txtJigyoSyohiA.Value Is Nothing Then
                .SetNogyoKazei2JigyoANull()
            Else
                ' Stored through the N-prefixed property from DBValue, matching the C column set
                ' earlier for this item.
                .NNogyoKazei2JigyoA = txtJigyoSyohiA.DBValue
            End If
            If txtJigyoSyohiB.Value Is Nothing Then
                .SetNogyoKazei2JigyoBNull()
            Else
                .NNogyoKazei2JigyoB = txtJigyoSyohiB.DBValue
            End If

            '雑収入
            If IsNothing(txtZatsushunyuA.Value) Then
                .SetNogyoKazei3ANull()
            Else
                .NogyoKazei3A = txtZatsushunyuA.Value
            End If
            If IsNothing(txtZatsushunyuB.Value) Then
                .SetNogyoKazei3BNull()
            Else
                .NogyoKazei3B = txtZatsushunyuB.Value
            End If

            '未成熟果樹収入
            If IsNothing(txtMiSeijyukuKajyuShunyuC.Value) Then
                ' The immature-fruit-tree income only has a C column, and it is handled here with
                ' the null test rather than in the first block with the other C columns.
                .SetNogyoKazeiMiseiCNull()
            Else
                .NogyoKazeiMiseiC = txtMiSeijyukuKajyuShunyuC.Value
            End If

            '農産物棚卸高　期首
            If IsNothing(txtNosanTanaKishuA.Value) Then
                ' The farm-produce inventory opening (5A) and closing (6A) columns exist only for
                ' A. The inventory other than produce (32A, 33A) and the growing-cost column (34A)
                ' follow the same pattern further down.
                .SetNogyoKazei5ANull()
            Else
                .NogyoKazei5A = txtNosanTanaKishuA.Value
            End If

            '農産物棚卸高　期末
            If IsNothing(txtNosanTanaKimatsuA.Value) Then
                .SetNogyoKazei6ANull()
            Else
                .NogyoKazei6A = txtNosanTanaKimatsuA.Value
            End If

            '租税公課
            If IsNothing(txtSozeikokaA.Value) Then
                .SetNogyoKazei8ANull()
            Else
                .NogyoKazei8A = txtSozeikokaA.Value
            End If
            If IsNothing(txtSozeikokaB.Value) Then
                .SetNogyoKazei8BNull()
            Else
                .NogyoKazei8B = txtSozeikokaB.Value
            End If

            '種苗費
            If IsNothing(txtShubyohiA.Value) Then
                .SetNogyoKazei9ANull()
            Else
                .NogyoKazei9A = txtShubyohiA.Value
            End If
            If IsNothing(txtShubyohiB.Value) Then
                .SetNogyoKazei9BNull()
            Else
                .NogyoKazei9B = txtShubyohiB.Value
            End If

            '素畜費
            If IsNothing(txtMototikuhiA.Value) Then
                .SetNogyoKazei10ANull()
            Else
                .NogyoKazei10A = txtMototikuhiA.Value
            End If
            If IsNothing(txtMototikuhiB.Value) Then
                .SetNogyoKazei10BNull()
            Else
                .NogyoKazei10B = txtMototikuhiB.Value
            End If


            '肥料費
            If IsNothing(txtHiryohiA.Value) Then
                .SetNogyoKazei11ANull()
            Else
                .NogyoKazei11A = txtHiryohiA.Value
            End If
            If IsNothing(txtHiryohiB.Value) Then
                .SetNogyoKazei11BNull()
            Else
                .NogyoKazei11B = txtHiryohiB.Value
            End If


            '飼料費
            If IsNothing(txtSiryohiA.Value) Then
                .SetNogyoKazei12ANull()
            Else
                .NogyoKazei12A = txtSiryohiA.Value
            End If
            If IsNothing(txtSiryohiB.Value) Then
                .SetNogyoKazei12BNull()
            Else
                .NogyoKazei12B = txtSiryohiB.Value
            End If

            '農具費
            If IsNothing(txtNoguhiA.Value) Then
                ' From farm tools through work clothing, only the A column is set here; the C
                ' columns came from the first block, and no B column is written for these items.
                .SetNogyoKazei13ANull()
            Else
                .NogyoKazei13A = txtNoguhiA.Value
            End If

            '農薬衛生費
            If IsNothing(txtNoyakuEiseihiA.Value) Then
                .SetNogyoKazei14ANull()
            Else
                .NogyoKazei14A = txtNoyakuEiseihiA.Value
            End If

            '諸材料費
            If IsNothing(txtSyozairyohiA.Value) Then
                .SetNogyoKazei15ANull()
            Else
                .NogyoKazei15A = txtSyozairyohiA.Value
            End If

            '修繕費
            If IsNothing(txtShuzenhiA.Value) Then
                .SetNogyoKazei16ANull()
            Else
                .NogyoKazei16A = txtShuzenhiA.Value
            End If

            '動力光熱費
            If txtDoryokukonetuhiA.Value Is Nothing Then
                ' The power-and-heat A and B columns repeat the business-consumption pattern: test
                ' Value, store DBValue in the N-prefixed property.
                .SetNogyoKazei17ANull()
            Else
                .NNogyoKazei17A = txtDoryokukonetuhiA.DBValue
            End If
            If txtDoryokukonetuhiB.Value Is Nothing Then
                .SetNogyoKazei17BNull()
            Else
                .NNogyoKazei17B = txtDoryokukonetuhiB.DBValue
            End If

            '作業用衣料費
            If IsNothing(txtSagyoiryohiA.Value) Then
                .SetNogyoKazei18ANull()
            Else
                .NogyoKazei18A = txtSagyoiryohiA.Value
            End If

            '農業共済掛金
            If IsNothing(txtNogyoKyosaiKakekinA.Value) Then
                ' Mutual-aid premiums, depreciation, interest and bad debts set only A here,
                ' because their B columns (19B, 20B, 23B, 26B) were filled unconditionally in the
                ' first block.
                .SetNogyoKazei19ANull()
            Else
                .NogyoKazei19A = txtNogyoKyosaiKakekinA.Value
            End If

            '減価償却費
            If IsNothing(txtGenkasyokyakuhiA.Value) Then
                .SetNogyoKazei20ANull()
            Else
                .NogyoKazei20A = txtGenkasyokyakuhiA.Value
            End If

            '荷造運賃手数料
            If IsNothing(txtNidukuriuntinTesuryoA.Value) Then
                .SetNogyoKazei21ANull()
            Else
                .NogyoKazei21A = txtNidukuriuntinTesuryoA.Value
            End If
            If IsNothing(txtNidukuriuntinTesuryoB.Value) Then
                .SetNogyoKazei21BNull()
            Else
                .NogyoKazei21B = txtNidukuriuntinTesuryoB.Value
            End If

            '雇人費
            If IsNothing(txtKojinhiA.Value) Then
                .SetNogyoKazei22ANull()
            Else
                .NogyoKazei22A = txtKojinhiA.Value
            End If
            If IsNothing(txtKojinhiB.Value) Then
                .SetNogyoKazei22BNull()
            Else
                .NogyoKazei22B = txtKojinhiB.Value
            End If

            '利子割引料
            If IsNothing(txtRisiWaribikiryoA.Value) Then
                .SetNogyoKazei23ANull()
            Else
                .NogyoKazei23A = txtRisiWaribikiryoA.Value
            End If

            '地代・賃借料
            If IsNothing(txtTidaiTinsyakuryoA.Value) Then
                .SetNogyoKazei24ANull()
            Else
                .NogyoKazei24A = txtTidaiTinsyakuryoA.Value
            End If
            If IsNothing(txtTidaiTinsyakuryoB.Value) Then
                .SetNogyoKazei24BNull()
            Else
                .NogyoKazei24B = txtTidaiTinsyakuryoB.Value
            End If

            '土地改良費
            If IsNothing(txtTotikairyohiA.Value) Then
                .SetNogyoKazei25ANull()
            Else
                .NogyoKazei25A = txtTotikairyohiA.Value
            End If
            If IsNothing(txtTotikairyohiB.Value) Then
                .SetNogyoKazei25BNull()
            Else
                .NogyoKazei25B = txtTotikairyohiB.Value
            End If

            '貸倒金
            If IsNothing(txtKasidaorekinA.Value) Then
                .SetNogyoKazei26ANull()
            Else
                .NogyoKazei26A = txtKasidaorekinA.Value
            End If

            '科目１金額
            If IsNothing(txtKamoku1A.Value) Then
                ' The amounts for the three named expense lines keep both A and B nullable,
                ' matching the titles and C columns set in the first block.
                .SetNogyoKazei27ANull()
            Else
                .NogyoKazei27A = txtKamoku1A.Value
            End If
            If IsNothing(txtKamoku1B.Value) Then
                .SetNogyoKazei27BNull()
            Else
                .NogyoKazei27B = txtKamoku1B.Value
            End If

            '科目２金額
            If IsNothing(txtKamoku2A.Value) Then
                .SetNogyoKazei28ANull()
            Else
                .NogyoKazei28A = txtKamoku2A.Value
            End If
            If IsNothing(txtKamoku2B.Value) Then
                .SetNogyoKazei28BNull()
            Else
                .NogyoKazei28B = txtKamoku2B.Value
            End If

            '科目３金額
            If IsNothing(txtKamoku3A.Value) Then
                .SetNogyoKazei29ANull()
            Else
                .NogyoKazei29A = txtKamoku3A.Value
            End If
            If IsNothing(txtKamoku3B.Value) Then
                .SetNogyoKazei29BNull()
            Else
                .NogyoKazei29B = txtKamoku3B.Value
            End If

            '雑費
            If IsNothing(txtZappiA.Value) Then
                .SetNogyoKazei30ANull()
            Else
                .NogyoKazei30A = txtZappiA.Value
            End If
            If IsNothing(txtZappiB.Value) Then
                .SetNogyoKazei30BNull()
            Else
                .NogyoKazei30B = txtZappiB.Value
            End If

            '農産物以外の棚卸高　期首
            If IsNothing(txtNosanTanaIgaiKishuA.Value) Then
                ' The non-produce inventory opening and closing columns hold only A values, like
                ' the produce inventory columns.
                .SetNogyoKazei32ANull()
            Else
                .NogyoKazei32A = txtNosanTanaIgaiKishuA.Value
            End If

            '農産物以外の棚卸高　期末
            If IsNothing(txtNosanTanaIgaiKimatuA.Value) Then
                .SetNogyoKazei33ANull()
            Else
                .NogyoKazei33A = txtNosanTanaIgaiKimatuA.Value
            End If

            '果樹・牛馬等の育成費用
            If IsNothing(txtKajuGyumaIkuseihiA.Value) Then
                .SetNogyoKazei34ANull()
            Else
                .NogyoKazei34A = txtKajuGyumaIkuseihiA.Value
            End If

        End With
        ' The same row object passed in comes back, now filled. Callers can use either the return
        ' value or their own reference.
        Return kazeiRow

    End Function

#End Region

#End Region


End Class
