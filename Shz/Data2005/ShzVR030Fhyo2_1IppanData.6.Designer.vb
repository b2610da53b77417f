Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class ShzVR030Fhyo2_1IppanData
    Inherits DataSet
    
    Partial Public Class T_ShzVR030Fhyo2_1IppanRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku23F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku23F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23FColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku23F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku23FColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24XColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24XColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24D() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24DColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24DKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24DKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24E() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24EColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24E' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24EColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24EKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24EKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24EKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku24F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku24F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24FColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku24F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku24FColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25XColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25XColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25D() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25DColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25DKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25DKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25E() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25EColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25E' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25EColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25EKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25EKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25EKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku25F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku25F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25FColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku25F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku25FColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku26X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku26X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26XColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku26X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26XColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku26D() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku26D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku26D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26DColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku26E() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku26E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26EColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku26E' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26EColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku26F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku26F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26FColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku26F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku26FColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.RowVersionColumn.ColumnName),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'RowVersion' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'LastUpdateUserID' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.LastUpdateTimeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'LastUpdateTime' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo2_1Kingaku1XNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1XColumn.ColumnName)
        End Function
        
    End Class
    
End Class
