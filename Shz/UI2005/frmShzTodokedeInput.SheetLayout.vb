''' <summary>
''' 届出情報入力のシートのレイアウト（画面の .resx の SheetData にあったもの）。
''' 届出明細（届出名称・税務署受付日・適用開始日の元号/年/月/日・担当者・確認者）の列とエディタ、
''' 本年度・翌年度情報の 2 行 4 列を作ります。
''' </summary>
Partial Class frmShzTodokedeInput

    ''' <summary>
    ''' Sets up the detail grid and then gives the two info sheets the same read-only two-row
    ''' layout.
    ''' </summary>
    Private Sub InitializeSheetLayout()
        Dim grid As DataGridView

        With shtTodokedeInput
            ' 17 columns are one name column, two dates of seven columns each and the two staff
            ' columns (1 + 7 + 7 + 2).
            .MaxColumns = 17
            ' The detail grid starts with no rows.
            .MaxRows = 0
            .RowHeadersVisible = False
            ' The sheet is also held as a DataGridView so that its standard column properties,
            ' ReadOnly and DefaultCellStyle, can be set.
            grid = shtTodokedeInput
            Dim meisho As New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
            ' The info sheets below put two of these same four names in their first column.
            meisho.Items.Add(ShzKazeiJigyoshaSentakuTodoke)
            meisho.Items.Add(ShzKazeiJigyoshaSentakuHutekiyoTodoke)
            meisho.Items.Add(ShzKaniKazeiSeidoSentakuTodokedesho)
            meisho.Items.Add(ShzKaniKazeiSeidoSentakuHutekiyoTodokedesho)
            .Columns(EnumTodokedeInputCol.TodokedeMeisho).Editor = meisho
            .ColumnHeaders(EnumTodokedeInputCol.TodokedeMeisho, 0).Caption = "届出名称"
            .Columns(EnumTodokedeInputCol.TodokedeMeisho).Width = 250
            ' Each date starts with an era column followed by three number-and-caption pairs: for
            ' era column c, year is c+1 and c+2, month is c+3 and c+4, and day is c+5 and c+6, so
            ' each date needs six free columns after its era column.
            For Each eraCol As Integer In New Integer() {EnumTodokedeInputCol.ZeimushoUketsukebi, EnumTodokedeInputCol.TekiyoKaishibi}
                .Columns(eraCol).Editor = New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor
                .Columns(eraCol).Width = 48
                For i As Integer = 0 To 2
                    .Columns(eraCol + 1 + i * 2).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor
                    .Columns(eraCol + 1 + i * 2).Width = 30
                    .Columns(eraCol + 2 + i * 2).Width = 22
                    grid.Columns(eraCol + 2 + i * 2).ReadOnly = True
                    ' 年・月・日の見出し文字（値のない行にも出す）
                    grid.Columns(eraCol + 2 + i * 2).DefaultCellStyle.NullValue = "年月日".Substring(i, 1)
                Next
            Next
            .ColumnHeaders(EnumTodokedeInputCol.ZeimushoUketsukebi, 0).Caption = "税務署受付日"
            .ColumnHeaders(EnumTodokedeInputCol.TekiyoKaishibi, 0).Caption = "適用開始日"
            ' The staff combo editors get no items here.
            .Columns(EnumTodokedeInputCol.Tantosha).Editor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
            .ColumnHeaders(EnumTodokedeInputCol.Tantosha, 0).Caption = "担当者"
            .Columns(EnumTodokedeInputCol.Tantosha).Width = 110
            .Columns(EnumTodokedeInputCol.Kakuninsha).Editor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
            .ColumnHeaders(EnumTodokedeInputCol.Kakuninsha, 0).Caption = "確認者"
            .Columns(EnumTodokedeInputCol.Kakuninsha).Width = 110
        End With

        ' Both info sheets share this layout, and each has exactly two rows.
        For Each sht As Framework.UI.JalnorexSheet In New Framework.UI.JalnorexSheet() {shtHonnendoInfo, shtYokunendoInfo}
            With sht
                .MaxColumns = 4
                .MaxRows = 2
                .ReadOnly = True
                .RowHeadersVisible = False
                .ColumnHeaders(JohoHyojiCol.TetudukiMeisho, 0).Caption = "届出書"
                .Columns(JohoHyojiCol.TetudukiMeisho).Width = 230
                .ColumnHeaders(JohoHyojiCol.Jotai, 0).Caption = "状態"
                .Columns(JohoHyojiCol.Jotai).Width = 70
                .ColumnHeaders(JohoHyojiCol.ZeimushoUketukebi, 0).Caption = "税務署受付日"
                .Columns(JohoHyojiCol.ZeimushoUketukebi).Width = 140
                .ColumnHeaders(JohoHyojiCol.TekiyouKaishibi, 0).Caption = "適用開始日"
                .Columns(JohoHyojiCol.TekiyouKaishibi).Width = 140
                ' The date format is set through the DataGridView cell style and applies to values
                ' that can be formatted as dates.
                DirectCast(sht, DataGridView).Columns(JohoHyojiCol.ZeimushoUketukebi).DefaultCellStyle.Format = "yyyy/MM/dd"
                DirectCast(sht, DataGridView).Columns(JohoHyojiCol.TekiyouKaishibi).DefaultCellStyle.Format = "yyyy/MM/dd"
                ' The name column is filled in advance, one notification per row, so only the
                ' other columns carry data.
                sht(JohoHyojiCol.TetudukiMeisho, JohoHyojiRow.ShzKazeiJigyoshaSentakuTodokedesho).Value = ShzKazeiJigyoshaSentakuTodoke
                sht(JohoHyojiCol.TetudukiMeisho, JohoHyojiRow.ShzKanikazeiseidoSentakutodokedesho).Value = ShzKaniKazeiSeidoSentakuTodokedesho
            End With
        Next
    End Sub

End Class
