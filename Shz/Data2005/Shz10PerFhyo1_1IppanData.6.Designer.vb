Partial Public Class Shz10PerFhyo1_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo1_1IppanRow
        Inherits Global.System.Data.DataRow
        
        '復興税に加算する税額8F複数税率適用の事業用資産を処分した場合の控除税額
        Public Property Fhyo1_1Kingaku8F() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku8F' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8FColumn.ColumnName) = value
            End Set
        End Property
        
        '総額9X事業所得の金額に対する所得税額（復興税額調整が行われる前の所得税額）
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku9X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9XColumn.ColumnName) = value
            End Set
        End Property
        
        '総額9X事業所得の金額に対する所得税額（復興税額調整が行われる前の所得税額）
        Public Property Fhyo1_1Kingaku9X() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku9X' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku9D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        '9D所得税の額
        Public Property Fhyo1_1Kingaku9D() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku9D' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku9E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        '9E （9D-9C）所得税及び復興特別所得税額控除不足額
        Public Property Fhyo1_1Kingaku9E() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku9E' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        '総額9F   （9E-9F）実際に申告納税する金額
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku9F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        '総額9F   （9E-9F）実際に申告納税する金額
        Public Property Fhyo1_1Kingaku9F() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku9F' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku10F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku10FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        '10F   （9E-10C+10D-10E）既に納付の確定している所得税額及び復興特別所
        Public Property Fhyo1_1Kingaku10F() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku10FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku10F' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        '総額11X山林所得の金額に対する所得税額
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku11X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        '総額11X山林所得の金額に対する所得税額
        Public Property Fhyo1_1Kingaku11X() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku11X' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku11E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11EColumn.ColumnName) = value
            End Set
        End Property
        
        '11E  （11B？11X）所得税及び復興特別所得税額控除不足額
        Public Property Fhyo1_1Kingaku11E() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku11E' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku11EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '11E  （11B？11X）所得税及び復興特別所得税額控除不足額？
        Public Property Fhyo1_1Kingaku11EKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku11EKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku11F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11FColumn.ColumnName) = value
            End Set
        End Property
        
        '11F  （11E-11F）実際に申告納税する金額
        Public Property Fhyo1_1Kingaku11F() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku11F' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku11FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku12X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        '12X短期譲渡所得の金額に対する所得税額
        Public Property Fhyo1_1Kingaku12X() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku12X' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku12E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12EColumn.ColumnName) = value
            End Set
        End Property
        
        '12E  （12C？12X）所得税及び復興特別所得税額控除不足額
        Public Property Fhyo1_1Kingaku12E() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku12E' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku12EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '12E  （12B？12X）所得税及び復興特別所得税額控除不足額？
        Public Property Fhyo1_1Kingaku12EKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku12EKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku12F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12FColumn.ColumnName) = value
            End Set
        End Property
        
        '12F  （12E-12F）実際に申告納税する金額
        Public Property Fhyo1_1Kingaku12F() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku12F' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku12FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku13X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku13XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        '総額13X退職所得の金額に対する所得税額
        Public Property Fhyo1_1Kingaku13X() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku13XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku13X' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku13E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku13EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku13EColumn.ColumnName) = value
            End Set
        End Property
        
        '13E  （13C？13X）所得税及び復興特別所得税額控除不足額
        Public Property Fhyo1_1Kingaku13E() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku13EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku13E' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku13EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku13F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku13FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku13FColumn.ColumnName) = value
            End Set
        End Property
        
        '13F  （13E-13F）実際に申告納税する金額
        Public Property Fhyo1_1Kingaku13F() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku13FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku13F' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku13FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku14X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku14XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        '譲渡所得等の価額の合計額14X
        Public Property Fhyo1_1Kingaku14X() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku14XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku14X' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        '14E  （14C？14X）所得税及び復興特別所得税額控除不足額、
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku14E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku14EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku14EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku14E() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku14EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku14E' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku14EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku14F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku14FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku14FColumn.ColumnName) = value
            End Set
        End Property
        
        '14F  （14E-14F）実際に申告納税する金額
        Public Property Fhyo1_1Kingaku14F() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku14FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku14F' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku14FColumn.ColumnName) = value
            End Set
        End Property
        
        '事業用資産の譲渡所得に係る所得税額等の内容15X
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku15X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku15XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku15XColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
