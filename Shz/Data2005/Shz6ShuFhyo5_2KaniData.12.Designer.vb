Option Strict Off
Option Explicit On

Partial Public Class Shz6ShuFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz6ShuFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5_2Kingaku25AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25AKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku25B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25B' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku25BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25BKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku25C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25C' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku25CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25CKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku25D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25D' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26A' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26AKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26B' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26BKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26C' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26CKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26D' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku27A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27A' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku27AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27AKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku27B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27B' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku27BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27BKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku27C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27C' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku27CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27CKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku27D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku27D' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku28A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
