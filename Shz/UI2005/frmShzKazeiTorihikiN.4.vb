' Moves one row of the shared T_ShzNogyoKazei table in m_CommonDS between the data set and this
' page's input boxes. Initialize runs the automatic calculation, then ShowData fills the boxes
' from the row, then loads the fixed guide text from the parent form. ShowData only reads: it uses
' the first row or, when the table is empty, a new row that it never adds. SetData adds a row
' stamped with JimushoID and NaibuID from m_UserContext when none exists, then hands the row to
' SetNogyoKazeiRowData. Both methods look only at row 0, so the table is treated as holding at
' most one row for this page.
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Framework.Report.Engine
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input


Partial Public Class frmShzKazeiTorihikiN
    Inherits frmShzTreePageBase

#Region "フォームの処理"

    ''' -----------------------------------------------------------------------------------------------
    ''' <summary>
    '''	    フォームの初期処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------------------------
    Protected Overrides Sub Initialize()
        ' The order matters: ShowData reads the row after ExecAutoCalc has run, so anything that
        ' calculation stores in m_CommonDS is what the boxes display. The guide text is then
        ' looked up by this page's Name through the parent form, which must be a
        ' frmShzTreeInputBase or the cast fails.
        Try
            '自動計算の実行
            ExecAutoCalc()
            'データの表示
            ShowData()
            'ガイド表示
            Me.lblKoteiGuide.Text = CType(Me.ParentForm, frmShzTreeInputBase).FixGuideData.GetGuideinfo(Me.Name)
        Catch ex As Exception
            ' Any failure, from the calculation, the display or the guide lookup, is passed on to
            ' the caller rather than handled here.
            Throw ex
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------------------------
    ''' <summary>
    '''     ファイルデータをフォームに反映します。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------------------------
    Friend Overrides Sub ShowData()
        ' Here and in SetData only the first row of T_ShzNogyoKazei is ever used.
        Dim NogyoKazeiRow As Data2005.ShzNogyoKazeiData.T_ShzNogyoKazeiRow
        If m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei.Count = 0 Then
            ' The new row exists only to give the boxes something to read and is never added to
            ' the table, so displaying the page alone creates no data; a row is actually added
            ' only in SetData.
            NogyoKazeiRow = m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei.NewT_ShzNogyoKazeiRow
        Else
            ' With existing data only row 0 is shown; any later rows are ignored.
            NogyoKazeiRow = m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei(0)
        End If

        ' Two passes follow: first, columns read by name through ShzNullReplace.NDec or NStr with
        ' False; then columns read through typed properties, each guarded by its Is...Null check,
        ' because reading a typed DataSet property whose value is DBNull throws
        ' StrongTypingException.
        With NogyoKazeiRow
            'NogyoKazei1A
            'NogyoKazei1B
            txtHanbaiKingakuC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei1C"), False)
            'NogyoKazei2KajiA
            'NogyoKazei2JigyoA
            'NogyoKazei2JigyoB
            txtKajiSyohiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei2KajiC"), False)
            ' Like the lines around it, this reads the column by name, so a DBNull value in
            ' NogyoKazei2JigyoC is handled by NDec rather than the typed property. This also
            ' covers the new empty row made above. NogyoKazei17C, which fills
            ' txtDoryokukonetuhiC further down, is read the same way.
            txtJigyoSyohiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei2JigyoC"), False)
            'NogyoKazei3A
            'NogyoKazei3B
            txtZatsushunyuC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei3C"), False)
            ' The A, B or C at the end of each column name matches the ending of the box it fills,
            ' e.g. NogyoKazei4B goes to txtShunyuShoKeiB; item 4 is read entirely by name and
            ' never appears in the guarded pass.
            txtShunyuShoKeiA.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei4A"), False)
            txtShunyuShoKeiB.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei4B"), False)
            txtShunyuShoKeiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei4C"), False)
            'NogyoKazeiMiseiC
            'NogyoKazei5A
            'NogyoKazei6A
            txtShunyuTotalA.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei7A"), False)
            '消費税還付
            txtSozeikokaC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei8C"), False)
            ' Items 9 to 16 fill only their C box here; their A boxes, and for 9 to 12 also their
            ' B boxes, come from the guarded pass further down.
            txtShubyohiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei9C"), False)
            txtMototikuhiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei10C"), False)
            txtHiryohiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei11C"), False)
            txtSiryohiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei12C"), False)
            txtNoguhiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei13C"), False)
            txtNoyakuEiseihiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei14C"), False)
            txtSyozairyohiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei15C"), False)
            txtShuzenhiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei16C"), False)
            'NogyoKazei17A
            txtDoryokukonetuhiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei17C"), False)
            'NogyoKazei17B
            txtSagyoiryohiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei18C"), False)
            ' For items 19, 20, 23 and 26 the column read by name is B, not C; their A boxes are
            ' filled in the guarded pass.
            txtNogyoKyosaiKakekinB.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei19B"), False)
            txtGenkasyokyakuhiB.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei20B"), False)
            ' Items 21, 22, 24 and 25 take C by name here and both A and B through the guarded
            ' pass.
            txtNidukuriuntinTesuryoC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei21C"), False)
            txtKojinhiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei22C"), False)
            txtRisiWaribikiryoB.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei23B"), False)
            txtTidaiTinsyakuryoC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei24C"), False)
            txtTotikairyohiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei25C"), False)
            txtKasidaorekinB.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei26B"), False)
            ' Items 27 to 29 have a free name: the name goes into a text box through NStr and the
            ' C amount through NDec, while their A and B amounts are set later from NogyoKazei27A
            ' to 29B.
            txtKamokuName1.Text = ShzNullReplace.NStr(NogyoKazeiRow.Item("NogyoKazeiName27"), False)
            txtKamoku1C.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei27C"), False)
            txtKamokuName2.Text = ShzNullReplace.NStr(NogyoKazeiRow.Item("NogyoKazeiName28"), False)
            txtKamoku2C.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei28C"), False)
            txtKamokuName3.Text = ShzNullReplace.NStr(NogyoKazeiRow.Item("NogyoKazeiName29"), False)
            txtKamoku3C.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei29C"), False)
            ' txtZappiA and txtZappiB are filled here and again from NogyoKazei30A and 30B in the
            ' guarded pass; the later assignment is what remains, so a null there clears the box
            ' even though a value was set here.
            txtZappiA.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei30A"), False)
            txtZappiB.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei30B"), False)
            txtZappiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei30C"), False)
            'NogyoKazei31A
            'NogyoKazei31B
            'NogyoKazei31C
            txtKeihiSyokeiA.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei31A"), False)
            ' Items 31, 35 and 36 are read only by name, so none of them appears in the guarded
            ' pass.
            txtKeihiSyokeiB.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei31B"), False)
            txtKeihiSyokeiC.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei31C"), False)
            'NogyoKazei32A
            'NogyoKazei33A
            'NogyoKazei34A
            'NogyoKazei35A
            txtKeihiTotalA.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei35A"), False)
            'NogyoKazei36A
            txtSasihikiKingakuA.Value = ShzNullReplace.NDec(NogyoKazeiRow.Item("NogyoKazei36A"), False)

            'NogyoKazei1A
            If .IsNogyoKazei1ANull Then
                ' Clear leaves the box empty instead of assigning a number, so a column that was
                ' never entered stays blank.
                txtHanbaiKingakuA.Clear()
            Else
                ' The typed property is read only after the null check has failed, which keeps
                ' this read from throwing.
                txtHanbaiKingakuA.Value = .NogyoKazei1A
            End If
            'NogyoKazei1B
            If .IsNogyoKazei1BNull Then
                txtHanbaiKingakuB.Clear()
            Else
                txtHanbaiKingakuB.Value = .NogyoKazei1B
            End If
            'NogyoKazei2KajiA
            If .IsNogyoKazei2KajiANull Then
                txtKajiSyohiA.Clear()
            Else
                ' Item 2 is split into Kaji and Jigyo parts: Kaji has A here and C by name with no
                ' B on this page, while Jigyo has A and B here and C by name.
                txtKajiSyohiA.Value = .NogyoKazei2KajiA
            End If
            'NogyoKazei2JigyoA
            If .IsNogyoKazei2JigyoANull Then
                txtJigyoSyohiA.Clear()
            Else
                txtJigyoSyohiA.Value = .NogyoKazei2JigyoA
            End If
            'NogyoKazei2JigyoB
            If .IsNogyoKazei2JigyoBNull Then
                txtJigyoSyohiB.Clear()
            Else
                txtJigyoSyohiB.Value = .NogyoKazei2JigyoB
            End If
            'NogyoKazei3A
            If .IsNogyoKazei3ANull Then
                txtZatsushunyuA.Clear()
            Else
                txtZatsushunyuA.Value = .NogyoKazei3A
            End If
            'NogyoKazei3B
            If .IsNogyoKazei3BNull Then
                txtZatsushunyuB.Clear()
            Else
                txtZatsushunyuB.Value = .NogyoKazei3B
            End If
            'NogyoKazeiMiseiC
            If .IsNogyoKazeiMiseiCNull Then
                ' NogyoKazeiMiseiC is the only C column in the guarded pass; every other column in
                ' it ends in A or B.
                txtMiSeijyukuKajyuShunyuC.Clear()
            Else
                txtMiSeijyukuKajyuShunyuC.Value = .NogyoKazeiMiseiC
            End If
            'NogyoKazei5A
            If .IsNogyoKazei5ANull Then
                ' NogyoKazei5A and 6A, like 32A to 34A below, have no B or C counterpart read on
                ' this page.
                txtNosanTanaKishuA.Clear()
            Else
                txtNosanTanaKishuA.Value = .NogyoKazei5A
            End If
            'NogyoKazei6A
            If .IsNogyoKazei6ANull Then
                txtNosanTanaKimatsuA.Clear()
            Else
                txtNosanTanaKimatsuA.Value = .NogyoKazei6A
            End If
            '消費税還付
            'NogyoKazei8A
            If .IsNogyoKazei8ANull Then
                ' Item 8, under the 消費税還付 heading, had its C column read by name above, so only A
                ' and B are handled here.
                txtSozeikokaA.Clear()
            Else
                txtSozeikokaA.Value = .NogyoKazei8A
            End If
            'NogyoKazei8B
            If .IsNogyoKazei8BNull Then
                txtSozeikokaB.Clear()
            Else
                txtSozeikokaB.Value = .NogyoKazei8B
            End If
            'NogyoKazei9A
            If .IsNogyoKazei9ANull Then
                txtShubyohiA.Clear()
            Else
                txtShubyohiA.Value = .NogyoKazei9A
            End If
            'NogyoKazei9B
            If .IsNogyoKazei9BNull Then
                txtShubyohiB.Clear()
            Else
                txtShubyohiB.Value = .NogyoKazei9B
            End If
            'NogyoKazei10A
            If .IsNogyoKazei10ANull Then
                txtMototikuhiA.Clear()
            Else
                txtMototikuhiA.Value = .NogyoKazei10A
            End If
            'NogyoKazei10B
            If .IsNogyoKazei10BNull Then
                txtMototikuhiB.Clear()
            Else
                txtMototikuhiB.Value = .NogyoKazei10B
            End If
            'NogyoKazei11A
            If .IsNogyoKazei11ANull Then
                txtHiryohiA.Clear()
            Else
                txtHiryohiA.Value = .NogyoKazei11A
            End If
            'NogyoKazei11B
            If .IsNogyoKazei11BNull Then
                txtHiryohiB.Clear()
            Else
                txtHiryohiB.Value = .NogyoKazei11B
            End If
            'NogyoKazei12A
            If .IsNogyoKazei12ANull Then
                txtSiryohiA.Clear()
            Else
                txtSiryohiA.Value = .NogyoKazei12A
            End If
            'NogyoKazei12B
            If .IsNogyoKazei12BNull Then
                txtSiryohiB.Clear()
            Else
                txtSiryohiB.Value = .NogyoKazei12B
            End If
            'NogyoKazei13A
            If .IsNogyoKazei13ANull Then
                txtNoguhiA.Clear()
            Else
                txtNoguhiA.Value = .NogyoKazei13A
            End If
            'NogyoKazei14A
            If .IsNogyoKazei14ANull Then
                txtNoyakuEiseihiA.Clear()
            Else
                txtNoyakuEiseihiA.Value = .NogyoKazei14A
            End If
            'NogyoKazei15A
            If .IsNogyoKazei15ANull Then
                txtSyozairyohiA.Clear()
            Else
                txtSyozairyohiA.Value = .NogyoKazei15A
            End If
            'NogyoKazei16A
            If .IsNogyoKazei16ANull Then
                txtShuzenhiA.Clear()
            Else
                txtShuzenhiA.Value = .NogyoKazei16A
            End If
            'NogyoKazei17A
            If .IsNogyoKazei17ANull Then
                ' Item 17's C column was read by name above, while 17A and 17B both come through
                ' here.
                txtDoryokukonetuhiA.Clear()
            Else
                txtDoryokukonetuhiA.Value = .NogyoKazei17A
            End If
            'NogyoKazei17B
            If .IsNogyoKazei17BNull Then
                txtDoryokukonetuhiB.Clear()
            Else
                txtDoryokukonetuhiB.Value = .NogyoKazei17B
            End If
            'NogyoKazei18A
            If .IsNogyoKazei18ANull Then
                txtSagyoiryohiA.Clear()
            Else
                txtSagyoiryohiA.Value = .NogyoKazei18A
            End If
            'NogyoKazei19A
            If .IsNogyoKazei19ANull Then
                txtNogyoKyosaiKakekinA.Clear()
            Else
                txtNogyoKyosaiKakekinA.Value = .NogyoKazei19A
            End If
            'NogyoKazei20A
            If .IsNogyoKazei20ANull Then
                txtGenkasyokyakuhiA.Clear()
            Else
                txtGenkasyokyakuhiA.Value = .NogyoKazei20A
            End If
            'NogyoKazei21A
            If .IsNogyoKazei21ANull Then
                txtNidukuriuntinTesuryoA.Clear()
            Else
                txtNidukuriuntinTesuryoA.Value = .NogyoKazei21A
            End If
            'NogyoKazei21B
            If .IsNogyoKazei21BNull Then
                txtNidukuriuntinTesuryoB.Clear()
            Else
                txtNidukuriuntinTesuryoB.Value = .NogyoKazei21B
            End If
            'NogyoKazei22A
            If .IsNogyoKazei22ANull Then
                txtKojinhiA.Clear()
            Else
                txtKojinhiA.Value = .NogyoKazei22A
            End If
            'NogyoKazei22B
            If .IsNogyoKazei22BNull Then
                txtKojinhiB.Clear()
            Else
                txtKojinhiB.Value = .NogyoKazei22B
            End If
            'NogyoKazei23A
            If .IsNogyoKazei23ANull Then
                txtRisiWaribikiryoA.Clear()
            Else
                txtRisiWaribikiryoA.Value = .NogyoKazei23A
            End If
            'NogyoKazei24A
            If .IsNogyoKazei24ANull Then
                txtTidaiTinsyakuryoA.Clear()
            Else
                txtTidaiTinsyakuryoA.Value = .NogyoKazei24A
            End If
            'NogyoKazei24B
            If .IsNogyoKazei24BNull Then
                txtTidaiTinsyakuryoB.Clear()
            Else
                txtTidaiTinsyakuryoB.Value = .NogyoKazei24B
            End If
            'NogyoKazei25A
            If .IsNogyoKazei25ANull Then
                txtTotikairyohiA.Clear()
            Else
                txtTotikairyohiA.Value = .NogyoKazei25A
            End If
            'NogyoKazei25B
            If .IsNogyoKazei25BNull Then
                txtTotikairyohiB.Clear()
            Else
                txtTotikairyohiB.Value = .NogyoKazei25B
            End If
            'NogyoKazei26A
            If .IsNogyoKazei26ANull Then
                txtKasidaorekinA.Clear()
            Else
                txtKasidaorekinA.Value = .NogyoKazei26A
            End If
            'NogyoKazei27A
            If .IsNogyoKazei27ANull Then
                ' 27A to 29B belong to the free-named items whose names and C amounts were set in
                ' the first pass.
                txtKamoku1A.Clear()
            Else
                txtKamoku1A.Value = .NogyoKazei27A
            End If
            'NogyoKazei27B
            If .IsNogyoKazei27BNull Then
                txtKamoku1B.Clear()
            Else
                txtKamoku1B.Value = .NogyoKazei27B
            End If
            'NogyoKazei28A
            If .IsNogyoKazei28ANull Then
                txtKamoku2A.Clear()
            Else
                txtKamoku2A.Value = .NogyoKazei28A
            End If
            'NogyoKazei28B
            If .IsNogyoKazei28BNull Then
                txtKamoku2B.Clear()
            Else
                txtKamoku2B.Value = .NogyoKazei28B
            End If
            'NogyoKazei29A
            If .IsNogyoKazei29ANull Then
                txtKamoku3A.Clear()
            Else
                txtKamoku3A.Value = .NogyoKazei29A
            End If
            'NogyoKazei29B
            If .IsNogyoKazei29BNull Then
                txtKamoku3B.Clear()
            Else
                txtKamoku3B.Value = .NogyoKazei29B
            End If
            'NogyoKazei30A
            If .IsNogyoKazei30ANull Then
                ' This second assignment to txtZappiA decides what the box finally shows.
                txtZappiA.Clear()
            Else
                txtZappiA.Value = .NogyoKazei30A
            End If
            'NogyoKazei30B
            If .IsNogyoKazei30BNull Then
                txtZappiB.Clear()
            Else
                txtZappiB.Value = .NogyoKazei30B
            End If
            'NogyoKazei32A
            If .IsNogyoKazei32ANull Then
                ' 32A to 34A fill boxes that the first pass does not touch.
                txtNosanTanaIgaiKishuA.Clear()
            Else
                txtNosanTanaIgaiKishuA.Value = .NogyoKazei32A
            End If
            'NogyoKazei33A
            If .IsNogyoKazei33ANull Then
                txtNosanTanaIgaiKimatuA.Clear()
            Else
                txtNosanTanaIgaiKimatuA.Value = .NogyoKazei33A
            End If
            'NogyoKazei34A
            If .IsNogyoKazei34ANull Then
                txtKajuGyumaIkuseihiA.Clear()
            Else
                txtKajuGyumaIkuseihiA.Value = .NogyoKazei34A
            End If
        End With

    End Sub

    ''' -----------------------------------------------------------------------------------------------
    ''' <summary>
    '''     フォームの内容をデータ行に設定します。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------------------------
    Friend Overrides Sub SetData()
        ' Unlike ShowData, an empty table gets a real row here, so saving the page is what first
        ' creates the record.
        Dim NogyoKazeiRow As Data2005.ShzNogyoKazeiData.T_ShzNogyoKazeiRow
        If m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei.Count = 0 Then
            NogyoKazeiRow = m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei.NewT_ShzNogyoKazeiRow
            ' JimushoID and NaibuID are set before the row is added, so the row already carries
            ' them when it joins the table; a row taken from the table keeps whatever IDs it
            ' already had.
            NogyoKazeiRow.JimushoID = m_UserContext.JimushoID
            NogyoKazeiRow.NaibuID = m_UserContext.Komonsaki.NaibuID
            m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei.AddT_ShzNogyoKazeiRow(NogyoKazeiRow)
        Else
            ' Only row 0 is updated; any later rows are left as they are.
            NogyoKazeiRow = m_CommonDS.ShzNogyoKazeiData.T_ShzNogyoKazei(0)
        End If
        ' Copying the box values into the row is left to SetNogyoKazeiRowData; in both branches
        ' the row it receives is already in the table, so any changes it makes to that row are in
        ' m_CommonDS.
        NogyoKazeiRow = SetNogyoKazeiRowData(NogyoKazeiRow)
    End Sub

#End Region

End Class
