Option Strict Off
Option Explicit On

Partial Public Class ShzVR030Fhyo5_3KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo5_3KaniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku29AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku29AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku29AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku29B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku29B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku29B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku29BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku29BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku29BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku29C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku29C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku29C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku29CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku30A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku30A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku30A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku30AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku30AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku30AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku30B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku30B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku30B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku30BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku30BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku30BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku30C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku30C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku30C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku30CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku31A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku31A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku31A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku31AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku31AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku31AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku31B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku31B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku31B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku31BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku31BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku31BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku31C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku31C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku31C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku31CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku32A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku32A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku32A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku32AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku32AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku32AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku32B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku32B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku32B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku32BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku32BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku32BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku32C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku32C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku32C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku32CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku33A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku33A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku33A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
