Option Strict Off
Option Explicit On

Partial Public Class Shz8perFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(317)
        '(22)課税仕入れに係る支払対価の額の明細(4%):⑤ 課税仕入れに係る支払対価の額
        ' </summary>
        Public Property Fhyo5_2Kingaku5B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(318)
        '(22)課税仕入れに係る支払対価の額の明細(4%):の①の売対価の返還等の金額の計
        ' </summary>
        Public Property NFhyo5_2Kingaku5C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(318)
        '(22)課税仕入れに係る支払対価の額の明細(4%):の①の売対価の返還等の金額の計
        ' </summary>
        Public Property Fhyo5_2Kingaku5C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(319)
        '(22)課税仕入れに係る支払対価の額の明細(4%):の差引課税資産の譲渡等にのみ要する課税仕入れに係る支払対価の額の合計(①-③)の金額
        ' </summary>
        Public Property NFhyo5_2Kingaku5D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(319)
        '(22)課税仕入れに係る支払対価の額の明細(4%):の差引課税資産の譲渡等にのみ要する課税仕入れに係る支払対価の額の合計(①-③)の金額
        ' </summary>
        Public Property Fhyo5_2Kingaku5D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(320)
        '(22)課税仕入れに係る支払対価の額の明細(3%):⑥ 課税仕入れに係る支払対価の額
        ' </summary>
        Public Property NFhyo5_2Kingaku6A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(320)
        '(22)課税仕入れに係る支払対価の額の明細(3%):⑥ 課税仕入れに係る支払対価の額
        ' </summary>
        Public Property Fhyo5_2Kingaku6A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(321)
        '(22)課税仕入れに係る支払対価の額の明細(3%):の経過措置を適用した課税資産の譲渡等
        ' </summary>
        Public Property NFhyo5_2Kingaku6AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(321)
        '(22)課税仕入れに係る支払対価の額の明細(3%):の経過措置を適用した課税資産の譲渡等
        ' </summary>
        Public Property Fhyo5_2Kingaku6AKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6AKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(322)
        '(22)課税仕入れに係る支払対価の額の明細(3%):の区分記載請求書の保存がないため明らかでない課税仕入れにに係る支払対価の額
        ' </summary>
        Public Property NFhyo5_2Kingaku6B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(322)
        '(22)課税仕入れに係る支払対価の額の明細(3%):の区分記載請求書の保存がないため明らかでない課税仕入れにに係る支払対価の額
        ' </summary>
        Public Property Fhyo5_2Kingaku6B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(323)
        '(22)課税仕入れに係る支払対価の額の明細(3%):の経過措置を適用した課税資産の譲渡等
        ' </summary>
        Public Property NFhyo5_2Kingaku6BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(323)
        '(22)課税仕入れに係る支払対価の額の明細(3%):の経過措置を適用した課税資産の譲渡等
        ' </summary>
        Public Property Fhyo5_2Kingaku6BKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6BKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(324)
        '(22)課税仕入れに係る支払対価の額の明細(3%):の返品金額などの控除額の合計額
        ' </summary>
        Public Property NFhyo5_2Kingaku6C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(324)
        '(22)課税仕入れに係る支払対価の額の明細(3%):の返品金額などの控除額の合計額
        ' </summary>
        Public Property Fhyo5_2Kingaku6C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(325)
        '(22)課税仕入れに係る支払対価の額の明細(3%):の差引課税仕入れ＋課税仕入れにに係る支払対価の額(⑥+⑦)－(⑧)
        ' </summary>
        Public Property NFhyo5_2Kingaku6CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(325)
        '(22)課税仕入れに係る支払対価の額の明細(3%):の差引課税仕入れ＋課税仕入れにに係る支払対価の額(⑥+⑦)－(⑧)
        ' </summary>
        Public Property Fhyo5_2Kingaku6CKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6CKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(326)
        '(22)課税仕入れに係る支払対価の額の明細(3%):の差引課税仕入れ＋課税仕入れにに係る支払対価の額の金額
        ' </summary>
        Public Property NFhyo5_2Kingaku6D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(326)
        '(22)課税仕入れに係る支払対価の額の明細(3%):の差引課税仕入れ＋課税仕入れにに係る支払対価の額の金額
        ' </summary>
        Public Property Fhyo5_2Kingaku6D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(327)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(4%):②課税資産の譲渡等にのみ要する課税仕入れに係る支払対価の額
        ' </summary>
        Public Property NFhyo5_2Kingaku7A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(327)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(4%):②課税資産の譲渡等にのみ要する課税仕入れに係る支払対価の額
        ' </summary>
        Public Property Fhyo5_2Kingaku7A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(328)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(4%):のの①の売対価の返還等の金額の計
        ' </summary>
        Public Property NFhyo5_2Kingaku7B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(328)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(4%):のの①の売対価の返還等の金額の計
        ' </summary>
        Public Property Fhyo5_2Kingaku7B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(329)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(4%):の差引課税仕入れ＋課税資産の譲渡等にのみ要する課税仕入れの金額の計(②－①)
        ' </summary>
        Public Property NFhyo5_2Kingaku7C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(329)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(4%):の差引課税仕入れ＋課税資産の譲渡等にのみ要する課税仕入れの金額の計(②－①)
        ' </summary>
        Public Property Fhyo5_2Kingaku7C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(330)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(4%):の差引課税仕入れ＋課税資産の譲渡等にのみ要する課税仕入れの金額の計(②－①)に次の調整割合を乗じて計算した課税資産の譲渡等のみに要する課税仕入れの金額⑩
        ' </summary>
        Public Property NFhyo5_2Kingaku7D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(330)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(4%):の差引課税仕入れ＋課税資産の譲渡等にのみ要する課税仕入れの金額の計(②－①)に次の調整割合を乗じて計算した課税資産の譲渡等のみに要する課税仕入れの金額⑩
        ' </summary>
        Public Property Fhyo5_2Kingaku7D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(331)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(4%):の差引課税仕入れ＋課税資産の譲渡等にのみ要する課税仕入れの金額の計(②－①)に次の調整割合を乗じて計算した課税資産の譲渡等のみに要する課税仕入れの金額⑩の割合(調整割合)
        ' </summary>
        Public Property NFhyo5_2Kingaku7DWariai() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DWariaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(331)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(4%):の差引課税仕入れ＋課税資産の譲渡等にのみ要する課税仕入れの金額の計(②－①)に次の調整割合を乗じて計算した課税資産の譲渡等のみに要する課税仕入れの金額⑩の割合(調整割合)
        ' </summary>
        Public Property Fhyo5_2Kingaku7DWariai() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DWariaiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(332)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(4%):の[別の表2(Ⅱ)から転記した課税資産の譲渡等のみに要する課税仕入れの金額⑪イの合計(2%×⑪イ) + (4%×⑪ロ)]
        ' </summary>
        Public Property NFhyo5_2Kingaku7DWariaiKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DWariaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(332)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(4%):の[別の表2(Ⅱ)から転記した課税資産の譲渡等のみに要する課税仕入れの金額⑪イの合計(2%×⑪イ) + (4%×⑪ロ)]
        ' </summary>
        Public Property Fhyo5_2Kingaku7DWariaiKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DWariaiKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku7DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(333)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(3%):②課税資産の譲渡等にのみ要する課税仕入れに係る支払対価の額
        ' </summary>
        Public Property NFhyo5_2Kingaku8A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(333)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(3%):②課税資産の譲渡等にのみ要する課税仕入れに係る支払対価の額
        ' </summary>
        Public Property Fhyo5_2Kingaku8A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(334)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(3%):の①の売上げに係る対価の返還等の金額の合計額
        ' </summary>
        Public Property NFhyo5_2Kingaku8B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(334)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(3%):の①の売上げに係る対価の返還等の金額の合計額
        ' </summary>
        Public Property Fhyo5_2Kingaku8B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(335)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(3%):の差引課税仕入れ＋課税資産の譲渡等にのみ要する課税仕入れの金額の計(②－①)
        ' </summary>
        Public Property NFhyo5_2Kingaku8C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(335)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(3%):の差引課税仕入れ＋課税資産の譲渡等にのみ要する課税仕入れの金額の計(②－①)
        ' </summary>
        Public Property Fhyo5_2Kingaku8C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(336)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(3%):の差引課税仕入れにに係る支払対価の額(②－①)に次の調整割合を乗じて計算した課税資産の譲渡等のみに要する課税仕入れに係る支払対価の額⑩
        ' </summary>
        Public Property NFhyo5_2Kingaku8D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(336)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(3%):の差引課税仕入れにに係る支払対価の額(②－①)に次の調整割合を乗じて計算した課税資産の譲渡等のみに要する課税仕入れに係る支払対価の額⑩
        ' </summary>
        Public Property Fhyo5_2Kingaku8D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(337)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(3%):の差引課税仕入れ＋課税資産の譲渡等にのみ要する課税仕入れの金額の計(②－①)に次の調整割合を乗じて計算した課税資産の譲渡等のみに要する課税仕入れの金額⑩の割合(調整割合)
        ' </summary>
        Public Property NFhyo5_2Kingaku8DWariai() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DWariaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(337)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(3%):の差引課税仕入れ＋課税資産の譲渡等にのみ要する課税仕入れの金額の計(②－①)に次の調整割合を乗じて計算した課税資産の譲渡等のみに要する課税仕入れの金額⑩の割合(調整割合)
        ' </summary>
        Public Property Fhyo5_2Kingaku8DWariai() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DWariaiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(338)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(3%):の[別の表2(Ⅱ)から転記した課税資産の譲渡等のみに要する課税仕入れの金額⑪イの合計(2%×⑪イ) +(3.15%×⑪ロ)]又は[(2.2%×⑪イ)+(3.7%×⑪ロ)]
        ' </summary>
        Public Property NFhyo5_2Kingaku8DWariaiKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DWariaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(338)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細(3%):の[別の表2(Ⅱ)から転記した課税資産の譲渡等のみに要する課税仕入れの金額⑪イの合計(2%×⑪イ) +(3.15%×⑪ロ)]又は[(2.2%×⑪イ)+(3.7%×⑪ロ)]
        ' </summary>
        Public Property Fhyo5_2Kingaku8DWariaiKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DWariaiKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(339)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細:②課税資産の譲渡等にのみ要する課税仕入れに係る支払対価の額
        ' </summary>
        Public Property NFhyo5_2Kingaku9A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(339)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細:②課税資産の譲渡等にのみ要する課税仕入れに係る支払対価の額
        ' </summary>
        Public Property Fhyo5_2Kingaku9A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(340)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細:の①の売上げに係る対価の返還等の金額の合計額
        ' </summary>
        Public Property NFhyo5_2Kingaku9B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(340)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細:の①の売上げに係る対価の返還等の金額の合計額
        ' </summary>
        Public Property Fhyo5_2Kingaku9B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(341)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細:の差引課税仕入れ＋課税資産の譲渡等にのみ要する課税仕入れの金額の計(②－①)
        ' </summary>
        Public Property NFhyo5_2Kingaku9C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(341)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細:の差引課税仕入れ＋課税資産の譲渡等にのみ要する課税仕入れの金額の計(②－①)
        ' </summary>
        Public Property Fhyo5_2Kingaku9C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        '事業の種類と区分に関する明細書(付表5の(2))(342)
        '(23)課税売上割合が95％未満の場合又は個別対応方式を適用している場合の課税仕入れに係る支払対価の額の明細:の差引課税仕入れにに係る支払対価の額(②－①)に次の調整割合を乗じて計算した課税資産の譲渡等のみに要する課税仕入れに係る支払対価の額⑩
        ' </summary>
        Public Property NFhyo5_2Kingaku9D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
