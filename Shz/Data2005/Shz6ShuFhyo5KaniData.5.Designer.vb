Option Strict Off
Option Explicit On

Partial Public Class Shz6ShuFhyo5KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz6ShuFhyo5KaniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu27Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu27KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu27KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu27Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu27KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu27Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu27KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu28() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu28Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu28() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu28Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu28Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu28KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu28KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu28Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu28KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu28Kbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu28KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu29() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu29Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu29() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu29Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu29Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu29KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu29KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu29Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu29KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu29Kbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu29KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu30() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu30Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu30() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu30Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu30Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu30Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu30KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu30KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu30Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu30KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu30Kbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu30KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu31() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu31Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu31Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu31() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu31Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu31Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu31Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu31KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu31KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu31Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu31KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu31Kbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu31KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu32() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu32Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu32Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu32() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu32Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu32' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu32Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu32Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu32KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu32KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu32Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu32KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu32Kbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu32KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu33() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu33Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu33Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu33() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu33Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu33' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu33Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu33Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu33KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu33KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu33Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu33KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu33Kbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu33KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu34() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu34Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu34Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu34() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu34Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu34' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu34Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu34Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu34KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu34KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu34Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu34KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu34Kbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu34KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu35() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu35Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu35Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu35() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu35Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu35' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu35Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu35Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu35KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu35KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu35Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu35KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu35Kbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu35KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu36() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu36Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu36Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu36() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu36Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu36' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu36Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu36Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu36KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu36KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu36Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu36KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu36Kbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu36KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu37Select() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37SelectColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37SelectColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Sanshutsu37Select() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37SelectColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Sanshutsu37Select' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37SelectColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Sanshutsu37SelectKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37SelectKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37SelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
