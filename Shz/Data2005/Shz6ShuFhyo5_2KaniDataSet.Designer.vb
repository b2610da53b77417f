Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Xml.Serialization 


Partial Public Class Shz6ShuFhyo5_2KaniData
    Inherits DataSet
    
    Partial Public Class T_Shz6ShuFhyo5_2KaniRow
        Inherits DataRow
        
        '''<summary>
        '''表五の二(仮規定認定用)の金額（差引税額）に対する10%相当額の割合
        '''</summary>
        Public Property Fhyo5_2Kingaku10DWariai() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku10DWariai' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の金額（差引税額）に対する10%相当額の割合_区分
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku10DWariaiKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の金額（差引税額）に対する10%相当額の割合_区分
        '''</summary>
        Public Property Fhyo5_2Kingaku10DWariaiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku10DWariaiKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の11の金額のうちの外書の(イ)
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku11A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の11の金額のうちの外書の(イ)
        '''</summary>
        Public Property Fhyo5_2Kingaku11A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku11A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の11の金額のうちの外書の(ロ)
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku11B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の11の金額のうちの外書の(ロ)
        '''</summary>
        Public Property Fhyo5_2Kingaku11B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku11B' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の11の金額のうちの外書の(ハ)
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku11C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の11の金額のうちの外書の(ハ)
        '''</summary>
        Public Property Fhyo5_2Kingaku11C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku11C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の11の金額のうちの外書の(ニ)
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku11D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の11の金額のうちの外書の(ニ)
        '''</summary>
        Public Property Fhyo5_2Kingaku11D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku11D' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の11の金額のうちの外書の割合
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku11DWariai() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の11の金額のうちの外書の割合
        '''</summary>
        Public Property Fhyo5_2Kingaku11DWariai() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku11DWariai' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の11の金額のうちの外書の割合_区分
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku11DWariaiKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の11の金額のうちの外書の割合_区分
        '''</summary>
        Public Property Fhyo5_2Kingaku11DWariaiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku11DWariaiKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の12の金額のうちの外書の(イ)
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku12A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の12の金額のうちの外書の(イ)
        '''</summary>
        Public Property Fhyo5_2Kingaku12A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku12A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の12の金額のうちの外書の(ロ)
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku12B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の12の金額のうちの外書の(ロ)
        '''</summary>
        Public Property Fhyo5_2Kingaku12B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku12B' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の12の金額のうちの外書の(ハ)
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku12C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の12の金額のうちの外書の(ハ)
        '''</summary>
        Public Property Fhyo5_2Kingaku12C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku12C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の12の金額のうちの外書の(ニ)
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku12D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の12の金額のうちの外書の(ニ)
        '''</summary>
        Public Property Fhyo5_2Kingaku12D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku12D' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の12の金額のうちの外書の割合
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku12DWariai() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DWariaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の12の金額のうちの外書の割合
        '''</summary>
        Public Property Fhyo5_2Kingaku12DWariai() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DWariaiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku12DWariai' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の12の金額のうちの外書の割合_区分
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku12DWariaiKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DWariaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の12の金額のうちの外書の割合_区分
        '''</summary>
        Public Property Fhyo5_2Kingaku12DWariaiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DWariaiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku12DWariaiKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DWariaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の13の金額のうちの外書の(イ)
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku13A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の13の金額のうちの外書の(イ)
        '''</summary>
        Public Property Fhyo5_2Kingaku13A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku13A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の13の金額のうちの外書の(ロ)
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku13B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の13の金額のうちの外書の(ロ)
        '''</summary>
        Public Property Fhyo5_2Kingaku13B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku13B' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の13の金額のうちの外書の(ハ)
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku13C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の13の金額のうちの外書の(ハ)
        '''</summary>
        Public Property Fhyo5_2Kingaku13C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku13C' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の13の金額のうちの外書の(ニ)
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku13D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の13の金額のうちの外書の(ニ)
        '''</summary>
        Public Property Fhyo5_2Kingaku13D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku13D' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の14のイの金額
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku14A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の14のイの金額
        '''</summary>
        Public Property Fhyo5_2Kingaku14A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku14A' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14AColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の14のイの金額_区分
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku14AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の14のイの金額_区分
        '''</summary>
        Public Property Fhyo5_2Kingaku14AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14AKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku14AKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''表五の二(仮規定認定用)の計算書の金額の14のロの金額
        '''</summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku14B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
