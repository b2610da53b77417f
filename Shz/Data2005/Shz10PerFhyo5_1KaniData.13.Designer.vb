Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo5_1KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo5_1KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5_1Kingaku27DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku27DKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku27E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku27E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku27E' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku27EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku27EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku27EKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku27F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku27F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku27F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku27FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku28X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku28X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku28X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku28D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku28D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku28D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku28DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku28DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku28DKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku28E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku28E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku28E' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku28EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku28EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku28EKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku28F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku28F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku28F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku28FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku29X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku29X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku29X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku29D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku29D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku29D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku29DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku29DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku29DKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku29E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku29E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku29E' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku29EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku29EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku29EKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku29F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku29F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku29F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku29FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku30X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku30X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku30X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku30D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku30D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku30D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku30DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku30DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku30DKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku30E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_1Kingaku30E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku30E' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku30EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku30EKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
